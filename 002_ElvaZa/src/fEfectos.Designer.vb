<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fEfectos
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fEfectos))
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.tsbLiquidar = New System.Windows.Forms.ToolStripButton
        Me.tsbDeclararImpagado = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.tsbDesagrupar = New System.Windows.Forms.ToolStripButton
        Me.tsbDividir = New System.Windows.Forms.ToolStripButton
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.EfectosDS1 = New EnlaceDatos.EfectosDS
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtIDEfecto = New DevExpress.XtraEditors.TextEdit
        Me.linkIDEfecto = New DevExpress.XtraEditors.HyperLinkEdit
        Me.cboTipoEfecto = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTiposEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.TiposEfectosDS1 = New EnlaceDatos.TiposEfectosDS
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.dtFechaLiquidacion = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.linkSujeto = New DevExpress.XtraEditors.HyperLinkEdit
        Me.dtFechaVencimiento = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cboTipoSujeto = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTiposSujetos = New System.Windows.Forms.BindingSource(Me.components)
        Me.TiposSujetosDS1 = New EnlaceDatos.TiposSujetosDS
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit
        Me.dtFechaCreacion = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtLiquidado = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtGastos = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.cboFormaEfecto = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormasEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasEfectosDS1 = New EnlaceDatos.FormasEfectosDS
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.tpObservaciones = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.txtConcepto = New DevExpress.XtraEditors.MemoEdit
        Me.tpAgrupacionEfectos = New DevExpress.XtraTab.XtraTabPage
        Me.dgEfectos = New DevExpress.XtraGrid.GridControl
        Me.bsEfectosAgrupados = New System.Windows.Forms.BindingSource(Me.components)
        Me.EfectosAgrupadosDS = New EnlaceDatos.EfectosDS
        Me.gvEfectos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colRemesadoIDEfecto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempFormaEfecto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesadoTempFactura = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesadoFechaVencimiento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesadoTempImportePendiente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colImpagado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblRemesable = New DevExpress.XtraEditors.LabelControl
        Me.btnRemesable = New DevExpress.XtraEditors.SimpleButton
        Me.lblPendienteDocumento = New DevExpress.XtraEditors.LabelControl
        Me.btnPendienteDocumento = New DevExpress.XtraEditors.SimpleButton
        Me.chkImpagado = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.cboSituaciones = New DevExpress.XtraEditors.LookUpEdit
        Me.bsSituaciones = New System.Windows.Forms.BindingSource(Me.components)
        Me.SituacionesDS1 = New EnlaceDatos.SituacionesDS
        Me.linkRemesaID = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkTempFactura = New DevExpress.XtraEditors.HyperLinkEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.bsEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtIDEfecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkIDEfecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoEfecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTiposEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiposEfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaLiquidacion.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaLiquidacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkSujeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaVencimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoSujeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTiposSujetos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiposSujetosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaCreacion.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaCreacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLiquidado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGastos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormaEfecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tpObservaciones.SuspendLayout()
        CType(Me.txtConcepto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAgrupacionEfectos.SuspendLayout()
        CType(Me.dgEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEfectosAgrupados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EfectosAgrupadosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.chkImpagado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSituaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSituaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SituacionesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkRemesaID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkTempFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.tsbLiquidar, Me.tsbDeclararImpagado, Me.lblNumTotal, Me.tsbDesagrupar, Me.tsbDividir})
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
        'tsbLiquidar
        '
        Me.tsbLiquidar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbLiquidar.Image = My.Resources.Resources.imgGuardar
        Me.tsbLiquidar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbLiquidar.Name = "tsbLiquidar"
        Me.tsbLiquidar.Size = New System.Drawing.Size(64, 22)
        Me.tsbLiquidar.Text = "Liquidar"
        '
        'tsbDeclararImpagado
        '
        Me.tsbDeclararImpagado.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDeclararImpagado.Image = My.Resources.Resources.imgGuardar
        Me.tsbDeclararImpagado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeclararImpagado.Name = "tsbDeclararImpagado"
        Me.tsbDeclararImpagado.Size = New System.Drawing.Size(146, 22)
        Me.tsbDeclararImpagado.Text = "Declarar como Impagado"
        '
        'lblNumTotal
        '
        Me.lblNumTotal.Name = "lblNumTotal"
        Me.lblNumTotal.Size = New System.Drawing.Size(0, 22)
        '
        'tsbDesagrupar
        '
        Me.tsbDesagrupar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDesagrupar.Image = My.Resources.Resources.imgGuardar
        Me.tsbDesagrupar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDesagrupar.Name = "tsbDesagrupar"
        Me.tsbDesagrupar.Size = New System.Drawing.Size(117, 22)
        Me.tsbDesagrupar.Text = "Desagrupar Efecto"
        '
        'tsbDividir
        '
        Me.tsbDividir.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDividir.Image = My.Resources.Resources.imgGuardar
        Me.tsbDividir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDividir.Name = "tsbDividir"
        Me.tsbDividir.Size = New System.Drawing.Size(90, 22)
        Me.tsbDividir.Text = "Dividir Efecto"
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
        Me.DataNavigator1.DataSource = Me.bsEfectos
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsEfectos
        '
        Me.bsEfectos.DataMember = "Efectos"
        Me.bsEfectos.DataSource = Me.EfectosDS1
        '
        'EfectosDS1
        '
        Me.EfectosDS1.CampoCabecera = "IDEfecto"
        Me.EfectosDS1.ColumnaAgrupacion = "TempTipoEfecto"
        Me.EfectosDS1.ColumnaDevolver = "IDEfecto"
        Me.EfectosDS1.ColumnaOrdenacion = "IDEfecto"
        Me.EfectosDS1.ColumnasMantenimiento = CType(resources.GetObject("EfectosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.EfectosDS1.DataSetName = "EfectosDS"
        Me.EfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.EfectosDS1.TablaMantenimiento = Me.EfectosDS1.Efectos
        Me.EfectosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtIDEfecto)
        Me.GroupBox1.Controls.Add(Me.linkIDEfecto)
        Me.GroupBox1.Controls.Add(Me.cboTipoEfecto)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 58)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'txtIDEfecto
        '
        Me.txtIDEfecto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "IDEfecto", True))
        Me.txtIDEfecto.Location = New System.Drawing.Point(91, 21)
        Me.txtIDEfecto.Name = "txtIDEfecto"
        Me.txtIDEfecto.Properties.ReadOnly = True
        Me.txtIDEfecto.Size = New System.Drawing.Size(100, 20)
        Me.txtIDEfecto.TabIndex = 4
        '
        'linkIDEfecto
        '
        Me.linkIDEfecto.EditValue = "Nº Efecto"
        Me.linkIDEfecto.Location = New System.Drawing.Point(20, 22)
        Me.linkIDEfecto.Name = "linkIDEfecto"
        Me.linkIDEfecto.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkIDEfecto.Properties.Appearance.Options.UseBackColor = True
        Me.linkIDEfecto.Properties.Appearance.Options.UseTextOptions = True
        Me.linkIDEfecto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkIDEfecto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkIDEfecto.Size = New System.Drawing.Size(65, 18)
        Me.linkIDEfecto.TabIndex = 0
        '
        'cboTipoEfecto
        '
        Me.cboTipoEfecto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "TipoEfectoID", True))
        Me.cboTipoEfecto.Location = New System.Drawing.Point(275, 21)
        Me.cboTipoEfecto.Name = "cboTipoEfecto"
        Me.cboTipoEfecto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipoEfecto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Tipo Efecto", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTipoEfecto.Properties.DataSource = Me.bsTiposEfectos
        Me.cboTipoEfecto.Properties.DisplayMember = "Descripcion"
        Me.cboTipoEfecto.Properties.NullText = ""
        Me.cboTipoEfecto.Properties.ValueMember = "IDTipoEfecto"
        Me.cboTipoEfecto.Size = New System.Drawing.Size(139, 20)
        Me.cboTipoEfecto.TabIndex = 1
        Me.cboTipoEfecto.Tag = "EntradaDatos"
        '
        'bsTiposEfectos
        '
        Me.bsTiposEfectos.DataMember = "Tipos_Efectos"
        Me.bsTiposEfectos.DataSource = Me.TiposEfectosDS1
        '
        'TiposEfectosDS1
        '
        Me.TiposEfectosDS1.DataSetName = "TiposEfectosDS"
        Me.TiposEfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(249, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl2.TabIndex = 22
        Me.LabelControl2.Text = "Tipo"
        '
        'dtFechaLiquidacion
        '
        Me.dtFechaLiquidacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "FechaLiquidacion", True))
        Me.dtFechaLiquidacion.EditValue = Nothing
        Me.dtFechaLiquidacion.Location = New System.Drawing.Point(596, 72)
        Me.dtFechaLiquidacion.Name = "dtFechaLiquidacion"
        Me.dtFechaLiquidacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaLiquidacion.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaLiquidacion.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaLiquidacion.TabIndex = 10
        Me.dtFechaLiquidacion.Tag = "EntradaDatos"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(506, 75)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl8.TabIndex = 24
        Me.LabelControl8.Text = "Fecha Liquidación"
        '
        'linkSujeto
        '
        Me.linkSujeto.EditValue = ""
        Me.linkSujeto.Location = New System.Drawing.Point(6, 47)
        Me.linkSujeto.Name = "linkSujeto"
        Me.linkSujeto.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkSujeto.Properties.Appearance.Options.UseBackColor = True
        Me.linkSujeto.Properties.Appearance.Options.UseTextOptions = True
        Me.linkSujeto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkSujeto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkSujeto.Size = New System.Drawing.Size(79, 18)
        Me.linkSujeto.TabIndex = 20
        '
        'dtFechaVencimiento
        '
        Me.dtFechaVencimiento.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "FechaVencimiento", True))
        Me.dtFechaVencimiento.EditValue = Nothing
        Me.dtFechaVencimiento.Location = New System.Drawing.Point(596, 46)
        Me.dtFechaVencimiento.Name = "dtFechaVencimiento"
        Me.dtFechaVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaVencimiento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaVencimiento.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaVencimiento.TabIndex = 9
        Me.dtFechaVencimiento.Tag = "EntradaDatos"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(501, 49)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "Fecha Vencimiento"
        '
        'cboTipoSujeto
        '
        Me.cboTipoSujeto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "TipoSujetoID", True))
        Me.cboTipoSujeto.Location = New System.Drawing.Point(91, 20)
        Me.cboTipoSujeto.Name = "cboTipoSujeto"
        Me.cboTipoSujeto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipoSujeto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Tipo Sujeto", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTipoSujeto.Properties.DataSource = Me.bsTiposSujetos
        Me.cboTipoSujeto.Properties.DisplayMember = "Descripcion"
        Me.cboTipoSujeto.Properties.NullText = ""
        Me.cboTipoSujeto.Properties.ValueMember = "IDTipoSujeto"
        Me.cboTipoSujeto.Size = New System.Drawing.Size(139, 20)
        Me.cboTipoSujeto.TabIndex = 0
        Me.cboTipoSujeto.Tag = "EntradaDatos"
        '
        'bsTiposSujetos
        '
        Me.bsTiposSujetos.DataMember = "Tipos_Sujetos"
        Me.bsTiposSujetos.DataSource = Me.TiposSujetosDS1
        '
        'TiposSujetosDS1
        '
        Me.TiposSujetosDS1.DataSetName = "TiposSujetosDS"
        Me.TiposSujetosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(65, 23)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl6.TabIndex = 15
        Me.LabelControl6.Text = "Tipo"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "TempSujeto", True))
        Me.txtRazonSocial.Location = New System.Drawing.Point(91, 46)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Properties.ReadOnly = True
        Me.txtRazonSocial.Size = New System.Drawing.Size(323, 20)
        Me.txtRazonSocial.TabIndex = 1
        Me.txtRazonSocial.Tag = ""
        '
        'dtFechaCreacion
        '
        Me.dtFechaCreacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "FechaCreacion", True))
        Me.dtFechaCreacion.EditValue = Nothing
        Me.dtFechaCreacion.Location = New System.Drawing.Point(596, 20)
        Me.dtFechaCreacion.Name = "dtFechaCreacion"
        Me.dtFechaCreacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaCreacion.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaCreacion.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaCreacion.TabIndex = 8
        Me.dtFechaCreacion.Tag = "EntradaDatos"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(516, 23)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "Fecha Creación"
        '
        'txtImporte
        '
        Me.txtImporte.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "Importe", True))
        Me.txtImporte.Location = New System.Drawing.Point(596, 132)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Size = New System.Drawing.Size(100, 20)
        Me.txtImporte.TabIndex = 11
        Me.txtImporte.Tag = "EntradaDatos"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(552, 135)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Importe"
        '
        'txtLiquidado
        '
        Me.txtLiquidado.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "Liquidado", True))
        Me.txtLiquidado.Location = New System.Drawing.Point(596, 158)
        Me.txtLiquidado.Name = "txtLiquidado"
        Me.txtLiquidado.Properties.ReadOnly = True
        Me.txtLiquidado.Size = New System.Drawing.Size(100, 20)
        Me.txtLiquidado.TabIndex = 12
        Me.txtLiquidado.Tag = ""
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(545, 161)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "Liquidado"
        '
        'txtGastos
        '
        Me.txtGastos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "Gastos", True))
        Me.txtGastos.Location = New System.Drawing.Point(596, 184)
        Me.txtGastos.Name = "txtGastos"
        Me.txtGastos.Size = New System.Drawing.Size(100, 20)
        Me.txtGastos.TabIndex = 13
        Me.txtGastos.Tag = "EntradaDatos"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(557, 187)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Gastos"
        '
        'cboFormaEfecto
        '
        Me.cboFormaEfecto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "FormaEfectoID", True))
        Me.cboFormaEfecto.Location = New System.Drawing.Point(91, 72)
        Me.cboFormaEfecto.Name = "cboFormaEfecto"
        Me.cboFormaEfecto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormaEfecto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma Efecto", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormaEfecto.Properties.DataSource = Me.bsFormasEfectos
        Me.cboFormaEfecto.Properties.DisplayMember = "Descripcion"
        Me.cboFormaEfecto.Properties.NullText = ""
        Me.cboFormaEfecto.Properties.ValueMember = "IDFormaEfecto"
        Me.cboFormaEfecto.Size = New System.Drawing.Size(139, 20)
        Me.cboFormaEfecto.TabIndex = 2
        Me.cboFormaEfecto.Tag = "EntradaDatos"
        '
        'bsFormasEfectos
        '
        Me.bsFormasEfectos.DataMember = "Formas_Efectos"
        Me.bsFormasEfectos.DataSource = Me.FormasEfectosDS1
        Comun.OrdenaAlIniciar(Me.bsFormasEfectos, "Descripcion ASC")
        '
        'FormasEfectosDS1
        '
        Me.FormasEfectosDS1.DataSetName = "FormasEfectosDS"
        Me.FormasEfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(55, 75)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl9.TabIndex = 24
        Me.LabelControl9.Text = "Forma"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "Observaciones", True))
        Me.txtObservaciones.Location = New System.Drawing.Point(3, 123)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(811, 85)
        Me.txtObservaciones.TabIndex = 1
        Me.txtObservaciones.Tag = "EntradaDatos"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 317)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tpObservaciones
        Me.XtraTabControl1.Size = New System.Drawing.Size(844, 238)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpObservaciones, Me.tpAgrupacionEfectos})
        '
        'tpObservaciones
        '
        Me.tpObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpObservaciones.Controls.Add(Me.LabelControl14)
        Me.tpObservaciones.Controls.Add(Me.LabelControl13)
        Me.tpObservaciones.Controls.Add(Me.txtConcepto)
        Me.tpObservaciones.Controls.Add(Me.txtObservaciones)
        Me.tpObservaciones.Name = "tpObservaciones"
        Me.tpObservaciones.Size = New System.Drawing.Size(835, 208)
        Me.tpObservaciones.Text = "Observaciones"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(0, 104)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl14.TabIndex = 32
        Me.LabelControl14.Text = "Observaciones:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl13.TabIndex = 31
        Me.LabelControl13.Text = "Concepto:"
        '
        'txtConcepto
        '
        Me.txtConcepto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtConcepto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "Concepto", True))
        Me.txtConcepto.Location = New System.Drawing.Point(3, 22)
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.Size = New System.Drawing.Size(808, 76)
        Me.txtConcepto.TabIndex = 0
        Me.txtConcepto.Tag = "EntradaDatos"
        '
        'tpAgrupacionEfectos
        '
        Me.tpAgrupacionEfectos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpAgrupacionEfectos.Controls.Add(Me.dgEfectos)
        Me.tpAgrupacionEfectos.Name = "tpAgrupacionEfectos"
        Me.tpAgrupacionEfectos.Size = New System.Drawing.Size(835, 207)
        Me.tpAgrupacionEfectos.Text = "Agrupación de Efectos"
        '
        'dgEfectos
        '
        Me.dgEfectos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgEfectos.DataSource = Me.bsEfectosAgrupados
        Me.dgEfectos.Location = New System.Drawing.Point(3, 3)
        Me.dgEfectos.MainView = Me.gvEfectos
        Me.dgEfectos.Name = "dgEfectos"
        Me.dgEfectos.Size = New System.Drawing.Size(840, 202)
        Me.dgEfectos.TabIndex = 1
        Me.dgEfectos.Tag = ""
        Me.dgEfectos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvEfectos})
        '
        'bsEfectosAgrupados
        '
        Me.bsEfectosAgrupados.DataMember = "Efectos"
        Me.bsEfectosAgrupados.DataSource = Me.EfectosAgrupadosDS
        '
        'EfectosAgrupadosDS
        '
        Me.EfectosAgrupadosDS.CampoCabecera = "IDEfecto"
        Me.EfectosAgrupadosDS.ColumnaAgrupacion = "TempTipoEfecto"
        Me.EfectosAgrupadosDS.ColumnaDevolver = "IDEfecto"
        Me.EfectosAgrupadosDS.ColumnaOrdenacion = "IDEfecto"
        Me.EfectosAgrupadosDS.ColumnasMantenimiento = CType(resources.GetObject("EfectosAgrupadosDS.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.EfectosAgrupadosDS.DataSetName = "EfectosDS"
        Me.EfectosAgrupadosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.EfectosAgrupadosDS.TablaMantenimiento = Me.EfectosAgrupadosDS.Efectos
        Me.EfectosAgrupadosDS.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'gvEfectos
        '
        Me.gvEfectos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRemesadoIDEfecto, Me.colTempFormaEfecto, Me.colRemesadoTempFactura, Me.colRemesadoFechaVencimiento, Me.colRemesadoTempImportePendiente, Me.colConcepto, Me.colImpagado})
        Me.gvEfectos.GridControl = Me.dgEfectos
        Me.gvEfectos.Name = "gvEfectos"
        Me.gvEfectos.OptionsBehavior.Editable = False
        Me.gvEfectos.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvEfectos.OptionsMenu.EnableColumnMenu = False
        Me.gvEfectos.OptionsSelection.MultiSelect = True
        Me.gvEfectos.OptionsView.ShowFooter = True
        Me.gvEfectos.OptionsView.ShowGroupPanel = False
        Me.gvEfectos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRemesadoFechaVencimiento, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colRemesadoIDEfecto
        '
        Me.colRemesadoIDEfecto.Caption = "Nº Efecto"
        Me.colRemesadoIDEfecto.FieldName = "IDEfecto"
        Me.colRemesadoIDEfecto.Name = "colRemesadoIDEfecto"
        Me.colRemesadoIDEfecto.OptionsColumn.FixedWidth = True
        Me.colRemesadoIDEfecto.OptionsColumn.ReadOnly = True
        Me.colRemesadoIDEfecto.Visible = True
        Me.colRemesadoIDEfecto.VisibleIndex = 0
        Me.colRemesadoIDEfecto.Width = 74
        '
        'colTempFormaEfecto
        '
        Me.colTempFormaEfecto.Caption = "Forma"
        Me.colTempFormaEfecto.FieldName = "TempFormaEfecto"
        Me.colTempFormaEfecto.Name = "colTempFormaEfecto"
        Me.colTempFormaEfecto.Visible = True
        Me.colTempFormaEfecto.VisibleIndex = 1
        Me.colTempFormaEfecto.Width = 102
        '
        'colRemesadoTempFactura
        '
        Me.colRemesadoTempFactura.Caption = "Factura"
        Me.colRemesadoTempFactura.FieldName = "TempFactura"
        Me.colRemesadoTempFactura.Name = "colRemesadoTempFactura"
        Me.colRemesadoTempFactura.OptionsColumn.FixedWidth = True
        Me.colRemesadoTempFactura.Visible = True
        Me.colRemesadoTempFactura.VisibleIndex = 2
        Me.colRemesadoTempFactura.Width = 93
        '
        'colRemesadoFechaVencimiento
        '
        Me.colRemesadoFechaVencimiento.Caption = "Vencimiento"
        Me.colRemesadoFechaVencimiento.FieldName = "FechaVencimiento"
        Me.colRemesadoFechaVencimiento.Name = "colRemesadoFechaVencimiento"
        Me.colRemesadoFechaVencimiento.OptionsColumn.FixedWidth = True
        Me.colRemesadoFechaVencimiento.Visible = True
        Me.colRemesadoFechaVencimiento.VisibleIndex = 3
        Me.colRemesadoFechaVencimiento.Width = 95
        '
        'colRemesadoTempImportePendiente
        '
        Me.colRemesadoTempImportePendiente.Caption = "Importe"
        Me.colRemesadoTempImportePendiente.FieldName = "TempImportePendiente"
        Me.colRemesadoTempImportePendiente.Name = "colRemesadoTempImportePendiente"
        Me.colRemesadoTempImportePendiente.OptionsColumn.FixedWidth = True
        Me.colRemesadoTempImportePendiente.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colRemesadoTempImportePendiente.Visible = True
        Me.colRemesadoTempImportePendiente.VisibleIndex = 4
        Me.colRemesadoTempImportePendiente.Width = 85
        '
        'colConcepto
        '
        Me.colConcepto.Caption = "Concepto"
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.Name = "colConcepto"
        Me.colConcepto.Visible = True
        Me.colConcepto.VisibleIndex = 6
        Me.colConcepto.Width = 417
        '
        'colImpagado
        '
        Me.colImpagado.Caption = "Impagado"
        Me.colImpagado.FieldName = "Impagado"
        Me.colImpagado.Name = "colImpagado"
        Me.colImpagado.Visible = True
        Me.colImpagado.VisibleIndex = 5
        Me.colImpagado.Width = 73
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblRemesable)
        Me.GroupBox2.Controls.Add(Me.btnRemesable)
        Me.GroupBox2.Controls.Add(Me.lblPendienteDocumento)
        Me.GroupBox2.Controls.Add(Me.btnPendienteDocumento)
        Me.GroupBox2.Controls.Add(Me.chkImpagado)
        Me.GroupBox2.Controls.Add(Me.LabelControl12)
        Me.GroupBox2.Controls.Add(Me.cboSituaciones)
        Me.GroupBox2.Controls.Add(Me.linkSujeto)
        Me.GroupBox2.Controls.Add(Me.linkRemesaID)
        Me.GroupBox2.Controls.Add(Me.cboTipoSujeto)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.linkTempFactura)
        Me.GroupBox2.Controls.Add(Me.txtRazonSocial)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Controls.Add(Me.dtFechaLiquidacion)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.cboFormaEfecto)
        Me.GroupBox2.Controls.Add(Me.txtImporte)
        Me.GroupBox2.Controls.Add(Me.dtFechaVencimiento)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.txtLiquidado)
        Me.GroupBox2.Controls.Add(Me.txtGastos)
        Me.GroupBox2.Controls.Add(Me.dtFechaCreacion)
        Me.GroupBox2.Controls.Add(Me.LabelControl5)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 226)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos Financieros"
        '
        'lblRemesable
        '
        Me.lblRemesable.Location = New System.Drawing.Point(264, 135)
        Me.lblRemesable.Name = "lblRemesable"
        Me.lblRemesable.Size = New System.Drawing.Size(116, 13)
        Me.lblRemesable.TabIndex = 35
        Me.lblRemesable.Text = "Marcar como Remesable"
        Me.lblRemesable.Visible = False
        '
        'btnRemesable
        '
        Me.btnRemesable.Location = New System.Drawing.Point(236, 131)
        Me.btnRemesable.Name = "btnRemesable"
        Me.btnRemesable.Size = New System.Drawing.Size(22, 23)
        Me.btnRemesable.TabIndex = 5
        Me.btnRemesable.Tag = "EntradaDatos"
        Me.btnRemesable.Text = "<-"
        '
        'lblPendienteDocumento
        '
        Me.lblPendienteDocumento.Location = New System.Drawing.Point(264, 135)
        Me.lblPendienteDocumento.Name = "lblPendienteDocumento"
        Me.lblPendienteDocumento.Size = New System.Drawing.Size(184, 13)
        Me.lblPendienteDocumento.TabIndex = 33
        Me.lblPendienteDocumento.Text = "Marcar como Pendiente de Documento"
        '
        'btnPendienteDocumento
        '
        Me.btnPendienteDocumento.Location = New System.Drawing.Point(236, 131)
        Me.btnPendienteDocumento.Name = "btnPendienteDocumento"
        Me.btnPendienteDocumento.Size = New System.Drawing.Size(22, 23)
        Me.btnPendienteDocumento.TabIndex = 32
        Me.btnPendienteDocumento.Tag = "EntradaDatos"
        Me.btnPendienteDocumento.Text = "<-"
        '
        'chkImpagado
        '
        Me.chkImpagado.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "Impagado", True))
        Me.chkImpagado.Location = New System.Drawing.Point(89, 98)
        Me.chkImpagado.Name = "chkImpagado"
        Me.chkImpagado.Properties.Caption = "Impagado"
        Me.chkImpagado.Properties.ReadOnly = True
        Me.chkImpagado.Size = New System.Drawing.Size(75, 18)
        Me.chkImpagado.TabIndex = 3
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(52, 135)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl12.TabIndex = 30
        Me.LabelControl12.Text = "Estado"
        '
        'cboSituaciones
        '
        Me.cboSituaciones.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "SituacionID", True))
        Me.cboSituaciones.Location = New System.Drawing.Point(91, 132)
        Me.cboSituaciones.Name = "cboSituaciones"
        Me.cboSituaciones.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSituaciones.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Tipo Efecto", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboSituaciones.Properties.DataSource = Me.bsSituaciones
        Me.cboSituaciones.Properties.DisplayMember = "Descripcion"
        Me.cboSituaciones.Properties.NullText = ""
        Me.cboSituaciones.Properties.ReadOnly = True
        Me.cboSituaciones.Properties.ValueMember = "IDSituacion"
        Me.cboSituaciones.Size = New System.Drawing.Size(139, 20)
        Me.cboSituaciones.TabIndex = 4
        Me.cboSituaciones.Tag = ""
        '
        'bsSituaciones
        '
        Me.bsSituaciones.DataMember = "Situaciones"
        Me.bsSituaciones.DataSource = Me.SituacionesDS1
        '
        'SituacionesDS1
        '
        Me.SituacionesDS1.DataSetName = "SituacionesDS"
        Me.SituacionesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'linkRemesaID
        '
        Me.linkRemesaID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "RemesaID", True))
        Me.linkRemesaID.Location = New System.Drawing.Point(91, 184)
        Me.linkRemesaID.Name = "linkRemesaID"
        Me.linkRemesaID.Properties.ReadOnly = True
        Me.linkRemesaID.Size = New System.Drawing.Size(139, 20)
        Me.linkRemesaID.TabIndex = 7
        '
        'linkTempFactura
        '
        Me.linkTempFactura.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEfectos, "TempFactura", True))
        Me.linkTempFactura.Location = New System.Drawing.Point(91, 158)
        Me.linkTempFactura.Name = "linkTempFactura"
        Me.linkTempFactura.Properties.ReadOnly = True
        Me.linkTempFactura.Size = New System.Drawing.Size(139, 20)
        Me.linkTempFactura.TabIndex = 6
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(48, 187)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl10.TabIndex = 26
        Me.LabelControl10.Text = "Remesa"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(48, 161)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl11.TabIndex = 25
        Me.LabelControl11.Text = "Factura"
        '
        'fEfectos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 586)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fEfectos"
        Me.Text = "fEfectos"
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtIDEfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkIDEfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoEfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTiposEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiposEfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaLiquidacion.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaLiquidacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkSujeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaVencimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoSujeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTiposSujetos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiposSujetosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaCreacion.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaCreacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLiquidado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGastos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormaEfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tpObservaciones.ResumeLayout(False)
        Me.tpObservaciones.PerformLayout()
        CType(Me.txtConcepto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAgrupacionEfectos.ResumeLayout(False)
        CType(Me.dgEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEfectosAgrupados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EfectosAgrupadosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.chkImpagado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSituaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSituaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SituacionesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkRemesaID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkTempFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EfectosDS1 As EnlaceDatos.EfectosDS
    Friend WithEvents bsEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboTipoSujeto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFechaCreacion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRazonSocial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIDEfecto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkIDEfecto As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents dtFechaVencimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents linkSujeto As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents TiposSujetosDS1 As EnlaceDatos.TiposSujetosDS
    Friend WithEvents bsTiposSujetos As System.Windows.Forms.BindingSource
    Friend WithEvents cboTipoEfecto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TiposEfectosDS1 As EnlaceDatos.TiposEfectosDS
    Friend WithEvents bsTiposEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLiquidado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGastos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservaciones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents dtFechaLiquidacion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFormaEfecto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FormasEfectosDS1 As EnlaceDatos.FormasEfectosDS
    Friend WithEvents bsFormasEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents tpAgrupacionEfectos As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents linkRemesaID As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkTempFactura As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents tpObservaciones As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cboSituaciones As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SituacionesDS1 As EnlaceDatos.SituacionesDS
    Friend WithEvents bsSituaciones As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtConcepto As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkImpagado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tsbLiquidar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDeclararImpagado As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblRemesable As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRemesable As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPendienteDocumento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPendienteDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tsbDividir As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDesagrupar As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgEfectos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvEfectos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRemesadoIDEfecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemesadoTempFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemesadoFechaVencimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemesadoTempImportePendiente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempFormaEfecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EfectosAgrupadosDS As EnlaceDatos.EfectosDS
    Friend WithEvents bsEfectosAgrupados As System.Windows.Forms.BindingSource
    Friend WithEvents colImpagado As DevExpress.XtraGrid.Columns.GridColumn

End Class
