<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fDocumentosTraspaso
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fDocumentosTraspaso))
        Me.txtIDTraspaso = New DevExpress.XtraEditors.TextEdit()
        Me.bsTraspasos = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocumentosTraspasoDS1 = New EnlaceDatos.DocumentosTraspasoDS()
        Me.linkTraspaso = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.dtFechaAlta = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.linkAlmacenOrigen = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.txtAlmacenOrigen = New DevExpress.XtraEditors.TextEdit()
        Me.txtAlmacenDestino = New DevExpress.XtraEditors.TextEdit()
        Me.linkAlmacenDestino = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.dgLineas = New DevExpress.XtraGrid.GridControl()
        Me.bsTraspasosLineas = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvLineas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colArticuloID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnTempCodigo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTempDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coolTempServir = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempServido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempStockOrigen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempStockDestino = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnServirCompleto = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblServido = New DevExpress.XtraEditors.LabelControl()
        Me.pnlNavegacion = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton()
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton()
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel()
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton()
        Me.tsbServirDocumento = New System.Windows.Forms.ToolStripButton()
        Me.pnlNavBar = New System.Windows.Forms.Panel()
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.txtIDTraspaso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTraspasos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentosTraspasoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkTraspaso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkAlmacenOrigen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlmacenOrigen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlmacenDestino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkAlmacenDestino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTraspasosLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTempCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtIDTraspaso
        '
        Me.txtIDTraspaso.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTraspasos, "IDTraspaso", True))
        Me.txtIDTraspaso.EditValue = ""
        Me.txtIDTraspaso.Enabled = False
        Me.txtIDTraspaso.Location = New System.Drawing.Point(98, 16)
        Me.txtIDTraspaso.Name = "txtIDTraspaso"
        Me.txtIDTraspaso.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtIDTraspaso.Size = New System.Drawing.Size(100, 20)
        Me.txtIDTraspaso.TabIndex = 8
        '
        'bsTraspasos
        '
        Me.bsTraspasos.DataMember = "Traspasos"
        Me.bsTraspasos.DataSource = Me.DocumentosTraspasoDS1
        '
        'DocumentosTraspasoDS1
        '
        Me.DocumentosTraspasoDS1.CampoCabecera = "IDTraspaso"
        Me.DocumentosTraspasoDS1.ColumnaAgrupacion = ""
        Me.DocumentosTraspasoDS1.ColumnaDevolver = "IDTraspaso"
        Me.DocumentosTraspasoDS1.ColumnaOrdenacion = "Fecha"
        Me.DocumentosTraspasoDS1.ColumnasMantenimiento = CType(resources.GetObject("DocumentosTraspasoDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.DocumentosTraspasoDS1.DataSetName = "DocumentosTraspasoDS"
        Me.DocumentosTraspasoDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DocumentosTraspasoDS1.TablaMantenimiento = Me.DocumentosTraspasoDS1.Traspasos
        Me.DocumentosTraspasoDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'linkTraspaso
        '
        Me.linkTraspaso.EditValue = "Nº Documento"
        Me.linkTraspaso.Location = New System.Drawing.Point(8, 17)
        Me.linkTraspaso.Name = "linkTraspaso"
        Me.linkTraspaso.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkTraspaso.Properties.Appearance.Options.UseBackColor = True
        Me.linkTraspaso.Properties.Appearance.Options.UseTextOptions = True
        Me.linkTraspaso.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkTraspaso.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkTraspaso.Size = New System.Drawing.Size(84, 18)
        Me.linkTraspaso.TabIndex = 7
        '
        'dtFechaAlta
        '
        Me.dtFechaAlta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTraspasos, "Fecha", True))
        Me.dtFechaAlta.EditValue = Nothing
        Me.dtFechaAlta.Location = New System.Drawing.Point(98, 42)
        Me.dtFechaAlta.Name = "dtFechaAlta"
        Me.dtFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaAlta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaAlta.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaAlta.TabIndex = 14
        Me.dtFechaAlta.Tag = "EntradaDatos"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(41, 46)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "Fecha Alta"
        '
        'linkAlmacenOrigen
        '
        Me.linkAlmacenOrigen.EditValue = "Almacén Origen"
        Me.linkAlmacenOrigen.Location = New System.Drawing.Point(207, 17)
        Me.linkAlmacenOrigen.Name = "linkAlmacenOrigen"
        Me.linkAlmacenOrigen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkAlmacenOrigen.Properties.Appearance.Options.UseBackColor = True
        Me.linkAlmacenOrigen.Properties.Appearance.Options.UseTextOptions = True
        Me.linkAlmacenOrigen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkAlmacenOrigen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkAlmacenOrigen.Size = New System.Drawing.Size(106, 18)
        Me.linkAlmacenOrigen.TabIndex = 22
        '
        'txtAlmacenOrigen
        '
        Me.txtAlmacenOrigen.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTraspasos, "TempAlmacenOrigen", True))
        Me.txtAlmacenOrigen.EditValue = ""
        Me.txtAlmacenOrigen.Enabled = False
        Me.txtAlmacenOrigen.Location = New System.Drawing.Point(319, 16)
        Me.txtAlmacenOrigen.Name = "txtAlmacenOrigen"
        Me.txtAlmacenOrigen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAlmacenOrigen.Size = New System.Drawing.Size(268, 20)
        Me.txtAlmacenOrigen.TabIndex = 26
        '
        'txtAlmacenDestino
        '
        Me.txtAlmacenDestino.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTraspasos, "TempAlmacenDestino", True))
        Me.txtAlmacenDestino.EditValue = ""
        Me.txtAlmacenDestino.Enabled = False
        Me.txtAlmacenDestino.Location = New System.Drawing.Point(319, 43)
        Me.txtAlmacenDestino.Name = "txtAlmacenDestino"
        Me.txtAlmacenDestino.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAlmacenDestino.Size = New System.Drawing.Size(268, 20)
        Me.txtAlmacenDestino.TabIndex = 28
        '
        'linkAlmacenDestino
        '
        Me.linkAlmacenDestino.EditValue = "Almacén Destino"
        Me.linkAlmacenDestino.Location = New System.Drawing.Point(207, 44)
        Me.linkAlmacenDestino.Name = "linkAlmacenDestino"
        Me.linkAlmacenDestino.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkAlmacenDestino.Properties.Appearance.Options.UseBackColor = True
        Me.linkAlmacenDestino.Properties.Appearance.Options.UseTextOptions = True
        Me.linkAlmacenDestino.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkAlmacenDestino.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkAlmacenDestino.Size = New System.Drawing.Size(106, 18)
        Me.linkAlmacenDestino.TabIndex = 27
        '
        'dgLineas
        '
        Me.dgLineas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgLineas.DataSource = Me.bsTraspasosLineas
        Me.dgLineas.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgLineas.Location = New System.Drawing.Point(6, 20)
        Me.dgLineas.MainView = Me.gvLineas
        Me.dgLineas.Name = "dgLineas"
        Me.dgLineas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnTempCodigo})
        Me.dgLineas.Size = New System.Drawing.Size(832, 303)
        Me.dgLineas.TabIndex = 29
        Me.dgLineas.Tag = "EntradaDatos"
        Me.dgLineas.UseEmbeddedNavigator = True
        Me.dgLineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLineas})
        '
        'bsTraspasosLineas
        '
        Me.bsTraspasosLineas.DataSource = Me.bsTraspasos
        Me.bsTraspasosLineas.DataMember = "FK_Traspasos_Lineas_Traspasos"
        '
        'gvLineas
        '
        Me.gvLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colArticuloID, Me.colTempCodigo, Me.colTempDescripcion, Me.colCantidad, Me.coolTempServir, Me.colTempServido, Me.colTempStockOrigen, Me.colTempStockDestino})
        Me.gvLineas.GridControl = Me.dgLineas
        Me.gvLineas.Name = "gvLineas"
        Me.gvLineas.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvLineas.OptionsMenu.EnableColumnMenu = False
        Me.gvLineas.OptionsNavigation.AutoFocusNewRow = True
        Me.gvLineas.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvLineas.OptionsView.ShowGroupPanel = False
        '
        'colArticuloID
        '
        Me.colArticuloID.Caption = "colArticuloID"
        Me.colArticuloID.FieldName = "ArticuloID"
        Me.colArticuloID.Name = "colArticuloID"
        Me.colArticuloID.Width = 105
        '
        'colTempCodigo
        '
        Me.colTempCodigo.Caption = "Artículo"
        Me.colTempCodigo.ColumnEdit = Me.btnTempCodigo
        Me.colTempCodigo.FieldName = "TempCodigo"
        Me.colTempCodigo.Name = "colTempCodigo"
        Me.colTempCodigo.OptionsColumn.FixedWidth = True
        Me.colTempCodigo.Visible = True
        Me.colTempCodigo.VisibleIndex = 0
        Me.colTempCodigo.Width = 105
        '
        'btnTempCodigo
        '
        Me.btnTempCodigo.AutoHeight = False
        Me.btnTempCodigo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnTempCodigo.Name = "btnTempCodigo"
        '
        'colTempDescripcion
        '
        Me.colTempDescripcion.Caption = "Descripción"
        Me.colTempDescripcion.FieldName = "TempDescripcion"
        Me.colTempDescripcion.Name = "colTempDescripcion"
        Me.colTempDescripcion.Visible = True
        Me.colTempDescripcion.VisibleIndex = 2
        Me.colTempDescripcion.Width = 161
        '
        'colCantidad
        '
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.OptionsColumn.FixedWidth = True
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 3
        Me.colCantidad.Width = 105
        '
        'coolTempServir
        '
        Me.coolTempServir.Caption = "Cant. Servir"
        Me.coolTempServir.FieldName = "TempServir"
        Me.coolTempServir.Name = "coolTempServir"
        Me.coolTempServir.OptionsColumn.FixedWidth = True
        Me.coolTempServir.Visible = True
        Me.coolTempServir.VisibleIndex = 4
        Me.coolTempServir.Width = 105
        '
        'colTempServido
        '
        Me.colTempServido.Caption = "Servido"
        Me.colTempServido.FieldName = "TempServido"
        Me.colTempServido.Name = "colTempServido"
        Me.colTempServido.OptionsColumn.FixedWidth = True
        Me.colTempServido.OptionsColumn.ReadOnly = True
        Me.colTempServido.Visible = True
        Me.colTempServido.VisibleIndex = 5
        Me.colTempServido.Width = 105
        '
        'colTempStockOrigen
        '
        Me.colTempStockOrigen.Caption = "Stock Origen"
        Me.colTempStockOrigen.FieldName = "TempStockOrigen"
        Me.colTempStockOrigen.Name = "colTempStockOrigen"
        Me.colTempStockOrigen.OptionsColumn.FixedWidth = True
        Me.colTempStockOrigen.OptionsColumn.ReadOnly = True
        Me.colTempStockOrigen.Visible = True
        Me.colTempStockOrigen.VisibleIndex = 6
        Me.colTempStockOrigen.Width = 105
        '
        'colTempStockDestino
        '
        Me.colTempStockDestino.Caption = "Stock Destino"
        Me.colTempStockDestino.FieldName = "TempStockDestino"
        Me.colTempStockDestino.Name = "colTempStockDestino"
        Me.colTempStockDestino.OptionsColumn.FixedWidth = True
        Me.colTempStockDestino.OptionsColumn.ReadOnly = True
        Me.colTempStockDestino.Visible = True
        Me.colTempStockDestino.VisibleIndex = 7
        Me.colTempStockDestino.Width = 105
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.MemoEdit1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 487)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 139)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Observaciones"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTraspasos, "Observaciones", True))
        Me.MemoEdit1.Location = New System.Drawing.Point(6, 20)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(832, 113)
        Me.MemoEdit1.TabIndex = 0
        Me.MemoEdit1.Tag = "EntradaDatos"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnServirCompleto)
        Me.GroupBox2.Controls.Add(Me.dgLineas)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 123)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 358)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Líneas"
        '
        'btnServirCompleto
        '
        Me.btnServirCompleto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnServirCompleto.Location = New System.Drawing.Point(747, 329)
        Me.btnServirCompleto.Name = "btnServirCompleto"
        Me.btnServirCompleto.Size = New System.Drawing.Size(91, 23)
        Me.btnServirCompleto.TabIndex = 30
        Me.btnServirCompleto.Text = "Servir Completo"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(844, 105)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Datos Generales"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 600.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 17)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(838, 85)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtIDTraspaso)
        Me.Panel1.Controls.Add(Me.linkTraspaso)
        Me.Panel1.Controls.Add(Me.linkAlmacenOrigen)
        Me.Panel1.Controls.Add(Me.txtAlmacenDestino)
        Me.Panel1.Controls.Add(Me.txtAlmacenOrigen)
        Me.Panel1.Controls.Add(Me.LabelControl5)
        Me.Panel1.Controls.Add(Me.dtFechaAlta)
        Me.Panel1.Controls.Add(Me.linkAlmacenDestino)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(122, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(594, 79)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblServido)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(722, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(113, 79)
        Me.Panel2.TabIndex = 1
        '
        'lblServido
        '
        Me.lblServido.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblServido.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblServido.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblServido.Appearance.Options.UseFont = True
        Me.lblServido.Appearance.Options.UseForeColor = True
        Me.lblServido.Location = New System.Drawing.Point(3, 33)
        Me.lblServido.Name = "lblServido"
        Me.lblServido.Size = New System.Drawing.Size(43, 13)
        Me.lblServido.TabIndex = 0
        Me.lblServido.Text = "Servido"
        Me.lblServido.Visible = False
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal, Me.tsbImprimir, Me.tsbServirDocumento})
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
        'tsbServirDocumento
        '
        Me.tsbServirDocumento.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbServirDocumento.Image = My.Resources.Resources.imgCompraMulti
        Me.tsbServirDocumento.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbServirDocumento.Name = "tsbServirDocumento"
        Me.tsbServirDocumento.Size = New System.Drawing.Size(102, 22)
        Me.tsbServirDocumento.Text = "Servir Traspaso"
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
        Me.DataNavigator1.DataMember = Nothing
        Me.DataNavigator1.DataSource = Me.bsTraspasos
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'fDocumentosTraspaso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fDocumentosTraspaso"
        Me.Text = "fDocumentosTraspaso"
        CType(Me.txtIDTraspaso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTraspasos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentosTraspasoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkTraspaso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkAlmacenOrigen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlmacenOrigen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlmacenDestino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkAlmacenDestino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTraspasosLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTempCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtIDTraspaso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkTraspaso As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents dtFechaAlta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents linkAlmacenOrigen As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtAlmacenOrigen As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAlmacenDestino As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkAlmacenDestino As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents dgLineas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLineas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents bsTraspasos As System.Windows.Forms.BindingSource
    Friend WithEvents DocumentosTraspasoDS1 As EnlaceDatos.DocumentosTraspasoDS
    Friend WithEvents bsTraspasosLineas As System.Windows.Forms.BindingSource
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblServido As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempServido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempStockOrigen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempStockDestino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnTempCodigo As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents coolTempServir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents tsbServirDocumento As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnServirCompleto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colArticuloID As DevExpress.XtraGrid.Columns.GridColumn
End Class
