<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fRemesas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fRemesas))
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.tsbGenerarArchivo = New System.Windows.Forms.ToolStripButton
        Me.tsbActualizar = New System.Windows.Forms.ToolStripButton
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsRemesas = New System.Windows.Forms.BindingSource(Me.components)
        Me.RemesasDS1 = New EnlaceDatos.RemesasDS
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkEnviada = New DevExpress.XtraEditors.CheckEdit
        Me.txtIDRemesa = New DevExpress.XtraEditors.TextEdit
        Me.txtTempBanco = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.linkBanco = New DevExpress.XtraEditors.HyperLinkEdit
        Me.cboTipoEfecto = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTipoEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.TiposEfectosDS1 = New EnlaceDatos.TiposEfectosDS
        Me.dtFechaValor = New DevExpress.XtraEditors.DateEdit
        Me.linkIDRemesa = New DevExpress.XtraEditors.HyperLinkEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.dtFechaCreacion = New DevExpress.XtraEditors.DateEdit
        Me.cboFormaEfecto = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormaEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasEfectosDS1 = New EnlaceDatos.FormasEfectosDS
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnSubir = New DevExpress.XtraEditors.SimpleButton
        Me.dgEfectos = New DevExpress.XtraGrid.GridControl
        Me.bsEfectosRemesados = New System.Windows.Forms.BindingSource(Me.components)
        Me.EfectosDS1 = New EnlaceDatos.EfectosDS
        Me.gvEfectos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colRemesadoIDEfecto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesadoSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesadoTempSujeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesadoTempFactura = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesadoFechaVencimiento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesadoTempImporteOriginal = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesadoTempImportePendiente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnBajar = New DevExpress.XtraEditors.SimpleButton
        Me.dtHasta = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.dtDesde = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.dgSeleccionEfectos = New DevExpress.XtraGrid.GridControl
        Me.bsEfectosSinRemesar = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvSeleccionEfectos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colNoRemesadoIDEfecto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNoRemesadoSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNoRemesadoTempSujeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNoRemesadoTempFactura = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNoRemesadoFechaVencimiento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNoRemesadoTempImportePendiente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNoRemesadoImporteOriginal = New DevExpress.XtraGrid.Columns.GridColumn
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.bsRemesas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemesasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.chkEnviada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIDRemesa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempBanco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkBanco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoEfecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTipoEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiposEfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaValor.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkIDRemesa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaCreacion.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaCreacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormaEfecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormaEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEfectosRemesados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dtHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSeleccionEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEfectosSinRemesar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSeleccionEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnlNavegacion.TabIndex = 4
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal, Me.tsbGenerarArchivo, Me.tsbActualizar, Me.tsbImprimir})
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
        'tsbGenerarArchivo
        '
        Me.tsbGenerarArchivo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbGenerarArchivo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGenerarArchivo.Name = "tsbGenerarArchivo"
        Me.tsbGenerarArchivo.Size = New System.Drawing.Size(89, 22)
        Me.tsbGenerarArchivo.Text = "Generar Archivo"
        '
        'tsbActualizar
        '
        Me.tsbActualizar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbActualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbActualizar.Name = "tsbActualizar"
        Me.tsbActualizar.Size = New System.Drawing.Size(113, 22)
        Me.tsbActualizar.Text = "Marcar como Enviada"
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
        Me.DataNavigator1.DataSource = Me.bsRemesas
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsRemesas
        '
        Me.bsRemesas.DataMember = "Remesas"
        Me.bsRemesas.DataSource = Me.RemesasDS1
        '
        'RemesasDS1
        '
        Me.RemesasDS1.CampoCabecera = "IDRemesa"
        Me.RemesasDS1.ColumnaAgrupacion = ""
        Me.RemesasDS1.ColumnaDevolver = "IDRemesa"
        Me.RemesasDS1.ColumnaOrdenacion = "IDRemesa"
        Me.RemesasDS1.ColumnasMantenimiento = CType(resources.GetObject("RemesasDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.RemesasDS1.DataSetName = "RemesasDS"
        Me.RemesasDS1.EfectosDS = Nothing
        Me.RemesasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.RemesasDS1.TablaMantenimiento = Me.RemesasDS1.Remesas
        Me.RemesasDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 87)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 14)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(832, 67)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkEnviada)
        Me.Panel1.Controls.Add(Me.txtIDRemesa)
        Me.Panel1.Controls.Add(Me.txtTempBanco)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.linkBanco)
        Me.Panel1.Controls.Add(Me.cboTipoEfecto)
        Me.Panel1.Controls.Add(Me.dtFechaValor)
        Me.Panel1.Controls.Add(Me.linkIDRemesa)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.dtFechaCreacion)
        Me.Panel1.Controls.Add(Me.cboFormaEfecto)
        Me.Panel1.Controls.Add(Me.LabelControl5)
        Me.Panel1.Location = New System.Drawing.Point(19, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(793, 56)
        Me.Panel1.TabIndex = 2
        '
        'chkEnviada
        '
        Me.chkEnviada.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsRemesas, "Enviada", True))
        Me.chkEnviada.Location = New System.Drawing.Point(479, 31)
        Me.chkEnviada.Name = "chkEnviada"
        Me.chkEnviada.Properties.Caption = "Enviada"
        Me.chkEnviada.Properties.ReadOnly = True
        Me.chkEnviada.Size = New System.Drawing.Size(75, 18)
        Me.chkEnviada.TabIndex = 4
        Me.chkEnviada.Tag = ""
        '
        'txtIDRemesa
        '
        Me.txtIDRemesa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsRemesas, "IDRemesa", True))
        Me.txtIDRemesa.Location = New System.Drawing.Point(75, 5)
        Me.txtIDRemesa.Name = "txtIDRemesa"
        Me.txtIDRemesa.Properties.ReadOnly = True
        Me.txtIDRemesa.Size = New System.Drawing.Size(100, 20)
        Me.txtIDRemesa.TabIndex = 1
        '
        'txtTempBanco
        '
        Me.txtTempBanco.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsRemesas, "TempBanco", True))
        Me.txtTempBanco.Location = New System.Drawing.Point(280, 5)
        Me.txtTempBanco.Name = "txtTempBanco"
        Me.txtTempBanco.Properties.ReadOnly = True
        Me.txtTempBanco.Size = New System.Drawing.Size(295, 20)
        Me.txtTempBanco.TabIndex = 30
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(49, 34)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl2.TabIndex = 22
        Me.LabelControl2.Text = "Tipo"
        '
        'linkBanco
        '
        Me.linkBanco.EditValue = "Banco"
        Me.linkBanco.Location = New System.Drawing.Point(209, 6)
        Me.linkBanco.Name = "linkBanco"
        Me.linkBanco.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkBanco.Properties.Appearance.Options.UseBackColor = True
        Me.linkBanco.Properties.Appearance.Options.UseTextOptions = True
        Me.linkBanco.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkBanco.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkBanco.Size = New System.Drawing.Size(65, 18)
        Me.linkBanco.TabIndex = 0
        '
        'cboTipoEfecto
        '
        Me.cboTipoEfecto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsRemesas, "TipoEfectoID", True))
        Me.cboTipoEfecto.Location = New System.Drawing.Point(75, 31)
        Me.cboTipoEfecto.Name = "cboTipoEfecto"
        Me.cboTipoEfecto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipoEfecto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Tipo Efecto", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTipoEfecto.Properties.DataSource = Me.bsTipoEfectos
        Me.cboTipoEfecto.Properties.DisplayMember = "Descripcion"
        Me.cboTipoEfecto.Properties.NullText = ""
        Me.cboTipoEfecto.Properties.ValueMember = "IDTipoEfecto"
        Me.cboTipoEfecto.Size = New System.Drawing.Size(100, 20)
        Me.cboTipoEfecto.TabIndex = 2
        Me.cboTipoEfecto.Tag = "EntradaDatos"
        '
        'bsTipoEfectos
        '
        Me.bsTipoEfectos.DataMember = "Tipos_Efectos"
        Me.bsTipoEfectos.DataSource = Me.TiposEfectosDS1
        '
        'TiposEfectosDS1
        '
        Me.TiposEfectosDS1.DataSetName = "TiposEfectosDS"
        Me.TiposEfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtFechaValor
        '
        Me.dtFechaValor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsRemesas, "FechaValor", True))
        Me.dtFechaValor.EditValue = Nothing
        Me.dtFechaValor.Location = New System.Drawing.Point(689, 31)
        Me.dtFechaValor.Name = "dtFechaValor"
        Me.dtFechaValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaValor.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaValor.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaValor.TabIndex = 5
        Me.dtFechaValor.Tag = "EntradaDatos"
        '
        'linkIDRemesa
        '
        Me.linkIDRemesa.EditValue = "Nº Remesa"
        Me.linkIDRemesa.Location = New System.Drawing.Point(4, 6)
        Me.linkIDRemesa.Name = "linkIDRemesa"
        Me.linkIDRemesa.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkIDRemesa.Properties.Appearance.Options.UseBackColor = True
        Me.linkIDRemesa.Properties.Appearance.Options.UseTextOptions = True
        Me.linkIDRemesa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkIDRemesa.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkIDRemesa.Size = New System.Drawing.Size(65, 18)
        Me.linkIDRemesa.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(627, 34)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl3.TabIndex = 28
        Me.LabelControl3.Text = "Fecha Valor"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(244, 34)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl1.TabIndex = 24
        Me.LabelControl1.Text = "Forma"
        '
        'dtFechaCreacion
        '
        Me.dtFechaCreacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsRemesas, "FechaCreacion", True))
        Me.dtFechaCreacion.EditValue = Nothing
        Me.dtFechaCreacion.Location = New System.Drawing.Point(689, 5)
        Me.dtFechaCreacion.Name = "dtFechaCreacion"
        Me.dtFechaCreacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaCreacion.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaCreacion.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaCreacion.TabIndex = 1
        Me.dtFechaCreacion.Tag = "EntradaDatos"
        '
        'cboFormaEfecto
        '
        Me.cboFormaEfecto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsRemesas, "FormaEfectoID", True))
        Me.cboFormaEfecto.Location = New System.Drawing.Point(280, 31)
        Me.cboFormaEfecto.Name = "cboFormaEfecto"
        Me.cboFormaEfecto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormaEfecto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormaEfecto.Properties.DataSource = Me.bsFormaEfectos
        Me.cboFormaEfecto.Properties.DisplayMember = "Descripcion"
        Me.cboFormaEfecto.Properties.NullText = ""
        Me.cboFormaEfecto.Properties.ValueMember = "IDFormaEfecto"
        Me.cboFormaEfecto.Size = New System.Drawing.Size(100, 20)
        Me.cboFormaEfecto.TabIndex = 3
        Me.cboFormaEfecto.Tag = "EntradaDatos"
        '
        'bsFormaEfectos
        '
        Me.bsFormaEfectos.DataMember = "Formas_Efectos"
        Me.bsFormaEfectos.DataSource = Me.FormasEfectosDS1
        '
        'FormasEfectosDS1
        '
        Me.FormasEfectosDS1.DataSetName = "FormasEfectosDS"
        Me.FormasEfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(609, 8)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl5.TabIndex = 26
        Me.LabelControl5.Text = "Fecha Creación"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnSubir)
        Me.GroupBox2.Controls.Add(Me.dgEfectos)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 105)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 289)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Efectos"
        '
        'btnSubir
        '
        Me.btnSubir.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnSubir.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnSubir.Appearance.Options.UseFont = True
        Me.btnSubir.Image = My.Resources.Resources.Collapse_Vertical_1
        Me.btnSubir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSubir.Location = New System.Drawing.Point(811, 179)
        Me.btnSubir.Name = "btnSubir"
        Me.btnSubir.Size = New System.Drawing.Size(27, 104)
        Me.btnSubir.TabIndex = 1
        Me.btnSubir.Tag = "EntradaDatos"
        '
        'dgEfectos
        '
        Me.dgEfectos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgEfectos.DataSource = Me.bsEfectosRemesados
        Me.dgEfectos.Location = New System.Drawing.Point(6, 20)
        Me.dgEfectos.MainView = Me.gvEfectos
        Me.dgEfectos.Name = "dgEfectos"
        Me.dgEfectos.Size = New System.Drawing.Size(799, 263)
        Me.dgEfectos.TabIndex = 0
        Me.dgEfectos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvEfectos})
        '
        'bsEfectosRemesados
        '
        Me.bsEfectosRemesados.AllowNew = False
        Me.bsEfectosRemesados.DataMember = "Efectos"
        Me.bsEfectosRemesados.DataSource = Me.EfectosDS1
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
        Me.EfectosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'gvEfectos
        '
        Me.gvEfectos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRemesadoIDEfecto, Me.colRemesadoSujetoID, Me.colRemesadoTempSujeto, Me.colRemesadoTempFactura, Me.colRemesadoFechaVencimiento, Me.colRemesadoTempImporteOriginal, Me.colRemesadoTempImportePendiente})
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
        Me.colRemesadoIDEfecto.Width = 85
        '
        'colRemesadoSujetoID
        '
        Me.colRemesadoSujetoID.Caption = "Nº Sujeto"
        Me.colRemesadoSujetoID.FieldName = "SujetoID"
        Me.colRemesadoSujetoID.Name = "colRemesadoSujetoID"
        Me.colRemesadoSujetoID.OptionsColumn.FixedWidth = True
        Me.colRemesadoSujetoID.Visible = True
        Me.colRemesadoSujetoID.VisibleIndex = 1
        Me.colRemesadoSujetoID.Width = 85
        '
        'colRemesadoTempSujeto
        '
        Me.colRemesadoTempSujeto.Caption = "Sujeto"
        Me.colRemesadoTempSujeto.FieldName = "TempSujeto"
        Me.colRemesadoTempSujeto.Name = "colRemesadoTempSujeto"
        Me.colRemesadoTempSujeto.Visible = True
        Me.colRemesadoTempSujeto.VisibleIndex = 2
        Me.colRemesadoTempSujeto.Width = 239
        '
        'colRemesadoTempFactura
        '
        Me.colRemesadoTempFactura.Caption = "Factura"
        Me.colRemesadoTempFactura.FieldName = "TempFactura"
        Me.colRemesadoTempFactura.Name = "colRemesadoTempFactura"
        Me.colRemesadoTempFactura.OptionsColumn.FixedWidth = True
        Me.colRemesadoTempFactura.Visible = True
        Me.colRemesadoTempFactura.VisibleIndex = 3
        Me.colRemesadoTempFactura.Width = 95
        '
        'colRemesadoFechaVencimiento
        '
        Me.colRemesadoFechaVencimiento.Caption = "Vencimiento"
        Me.colRemesadoFechaVencimiento.FieldName = "FechaVencimiento"
        Me.colRemesadoFechaVencimiento.Name = "colRemesadoFechaVencimiento"
        Me.colRemesadoFechaVencimiento.OptionsColumn.FixedWidth = True
        Me.colRemesadoFechaVencimiento.Visible = True
        Me.colRemesadoFechaVencimiento.VisibleIndex = 4
        Me.colRemesadoFechaVencimiento.Width = 95
        '
        'colRemesadoTempImporteOriginal
        '
        Me.colRemesadoTempImporteOriginal.Caption = "Original"
        Me.colRemesadoTempImporteOriginal.FieldName = "Importe"
        Me.colRemesadoTempImporteOriginal.Name = "colRemesadoTempImporteOriginal"
        Me.colRemesadoTempImporteOriginal.OptionsColumn.FixedWidth = True
        Me.colRemesadoTempImporteOriginal.Visible = True
        Me.colRemesadoTempImporteOriginal.VisibleIndex = 5
        Me.colRemesadoTempImporteOriginal.Width = 85
        '
        'colRemesadoTempImportePendiente
        '
        Me.colRemesadoTempImportePendiente.Caption = "Pendiente"
        Me.colRemesadoTempImportePendiente.FieldName = "TempImportePendiente"
        Me.colRemesadoTempImportePendiente.Name = "colRemesadoTempImportePendiente"
        Me.colRemesadoTempImportePendiente.OptionsColumn.FixedWidth = True
        Me.colRemesadoTempImportePendiente.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colRemesadoTempImportePendiente.Visible = True
        Me.colRemesadoTempImportePendiente.VisibleIndex = 6
        Me.colRemesadoTempImportePendiente.Width = 85
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.btnBajar)
        Me.GroupBox3.Controls.Add(Me.dtHasta)
        Me.GroupBox3.Controls.Add(Me.LabelControl4)
        Me.GroupBox3.Controls.Add(Me.dtDesde)
        Me.GroupBox3.Controls.Add(Me.LabelControl6)
        Me.GroupBox3.Controls.Add(Me.dgSeleccionEfectos)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 400)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(844, 223)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Selección de Efectos"
        '
        'btnBajar
        '
        Me.btnBajar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBajar.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnBajar.Appearance.Options.UseFont = True
        Me.btnBajar.Image = My.Resources.Resources.Collapse_Vertical_2
        Me.btnBajar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBajar.Location = New System.Drawing.Point(811, 48)
        Me.btnBajar.Name = "btnBajar"
        Me.btnBajar.Size = New System.Drawing.Size(27, 104)
        Me.btnBajar.TabIndex = 3
        Me.btnBajar.Tag = "EntradaDatos"
        '
        'dtHasta
        '
        Me.dtHasta.EditValue = Nothing
        Me.dtHasta.Location = New System.Drawing.Point(551, 22)
        Me.dtHasta.Name = "dtHasta"
        Me.dtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtHasta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtHasta.Size = New System.Drawing.Size(100, 20)
        Me.dtHasta.TabIndex = 1
        Me.dtHasta.Tag = "EntradaDatos"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(517, 25)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl4.TabIndex = 32
        Me.LabelControl4.Text = "Hasta"
        '
        'dtDesde
        '
        Me.dtDesde.EditValue = Nothing
        Me.dtDesde.Location = New System.Drawing.Point(382, 22)
        Me.dtDesde.Name = "dtDesde"
        Me.dtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDesde.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDesde.Size = New System.Drawing.Size(100, 20)
        Me.dtDesde.TabIndex = 0
        Me.dtDesde.Tag = "EntradaDatos"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(346, 25)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl6.TabIndex = 30
        Me.LabelControl6.Text = "Desde"
        '
        'dgSeleccionEfectos
        '
        Me.dgSeleccionEfectos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgSeleccionEfectos.DataSource = Me.bsEfectosSinRemesar
        Me.dgSeleccionEfectos.Location = New System.Drawing.Point(6, 48)
        Me.dgSeleccionEfectos.MainView = Me.gvSeleccionEfectos
        Me.dgSeleccionEfectos.Name = "dgSeleccionEfectos"
        Me.dgSeleccionEfectos.Size = New System.Drawing.Size(799, 169)
        Me.dgSeleccionEfectos.TabIndex = 2
        Me.dgSeleccionEfectos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSeleccionEfectos})
        '
        'bsEfectosSinRemesar
        '
        Me.bsEfectosSinRemesar.AllowNew = False
        Me.bsEfectosSinRemesar.DataMember = "Efectos"
        Me.bsEfectosSinRemesar.DataSource = Me.EfectosDS1
        Me.bsEfectosSinRemesar.Filter = "RemesaID IS NULL"
        '
        'gvSeleccionEfectos
        '
        Me.gvSeleccionEfectos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNoRemesadoIDEfecto, Me.colNoRemesadoSujetoID, Me.colNoRemesadoTempSujeto, Me.colNoRemesadoTempFactura, Me.colNoRemesadoFechaVencimiento, Me.colNoRemesadoTempImportePendiente, Me.colNoRemesadoImporteOriginal})
        Me.gvSeleccionEfectos.GridControl = Me.dgSeleccionEfectos
        Me.gvSeleccionEfectos.Name = "gvSeleccionEfectos"
        Me.gvSeleccionEfectos.OptionsBehavior.Editable = False
        Me.gvSeleccionEfectos.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvSeleccionEfectos.OptionsMenu.EnableColumnMenu = False
        Me.gvSeleccionEfectos.OptionsSelection.MultiSelect = True
        Me.gvSeleccionEfectos.OptionsView.ShowGroupPanel = False
        Me.gvSeleccionEfectos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNoRemesadoFechaVencimiento, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colNoRemesadoIDEfecto
        '
        Me.colNoRemesadoIDEfecto.Caption = "Nº Efecto"
        Me.colNoRemesadoIDEfecto.FieldName = "IDEfecto"
        Me.colNoRemesadoIDEfecto.Name = "colNoRemesadoIDEfecto"
        Me.colNoRemesadoIDEfecto.OptionsColumn.FixedWidth = True
        Me.colNoRemesadoIDEfecto.OptionsColumn.ReadOnly = True
        Me.colNoRemesadoIDEfecto.Visible = True
        Me.colNoRemesadoIDEfecto.VisibleIndex = 0
        Me.colNoRemesadoIDEfecto.Width = 85
        '
        'colNoRemesadoSujetoID
        '
        Me.colNoRemesadoSujetoID.Caption = "Nº Sujeto"
        Me.colNoRemesadoSujetoID.FieldName = "SujetoID"
        Me.colNoRemesadoSujetoID.Name = "colNoRemesadoSujetoID"
        Me.colNoRemesadoSujetoID.OptionsColumn.FixedWidth = True
        Me.colNoRemesadoSujetoID.Visible = True
        Me.colNoRemesadoSujetoID.VisibleIndex = 1
        Me.colNoRemesadoSujetoID.Width = 85
        '
        'colNoRemesadoTempSujeto
        '
        Me.colNoRemesadoTempSujeto.Caption = "Sujeto"
        Me.colNoRemesadoTempSujeto.FieldName = "TempSujeto"
        Me.colNoRemesadoTempSujeto.Name = "colNoRemesadoTempSujeto"
        Me.colNoRemesadoTempSujeto.Visible = True
        Me.colNoRemesadoTempSujeto.VisibleIndex = 2
        Me.colNoRemesadoTempSujeto.Width = 239
        '
        'colNoRemesadoTempFactura
        '
        Me.colNoRemesadoTempFactura.Caption = "Factura"
        Me.colNoRemesadoTempFactura.FieldName = "TempFactura"
        Me.colNoRemesadoTempFactura.Name = "colNoRemesadoTempFactura"
        Me.colNoRemesadoTempFactura.OptionsColumn.FixedWidth = True
        Me.colNoRemesadoTempFactura.Visible = True
        Me.colNoRemesadoTempFactura.VisibleIndex = 3
        Me.colNoRemesadoTempFactura.Width = 95
        '
        'colNoRemesadoFechaVencimiento
        '
        Me.colNoRemesadoFechaVencimiento.Caption = "Vencimiento"
        Me.colNoRemesadoFechaVencimiento.FieldName = "FechaVencimiento"
        Me.colNoRemesadoFechaVencimiento.Name = "colNoRemesadoFechaVencimiento"
        Me.colNoRemesadoFechaVencimiento.OptionsColumn.FixedWidth = True
        Me.colNoRemesadoFechaVencimiento.Visible = True
        Me.colNoRemesadoFechaVencimiento.VisibleIndex = 4
        Me.colNoRemesadoFechaVencimiento.Width = 95
        '
        'colNoRemesadoTempImportePendiente
        '
        Me.colNoRemesadoTempImportePendiente.Caption = "Pendiente"
        Me.colNoRemesadoTempImportePendiente.FieldName = "TempImportePendiente"
        Me.colNoRemesadoTempImportePendiente.Name = "colNoRemesadoTempImportePendiente"
        Me.colNoRemesadoTempImportePendiente.OptionsColumn.FixedWidth = True
        Me.colNoRemesadoTempImportePendiente.Visible = True
        Me.colNoRemesadoTempImportePendiente.VisibleIndex = 6
        Me.colNoRemesadoTempImportePendiente.Width = 85
        '
        'colNoRemesadoImporteOriginal
        '
        Me.colNoRemesadoImporteOriginal.Caption = "Original"
        Me.colNoRemesadoImporteOriginal.FieldName = "Importe"
        Me.colNoRemesadoImporteOriginal.Name = "colNoRemesadoImporteOriginal"
        Me.colNoRemesadoImporteOriginal.OptionsColumn.FixedWidth = True
        Me.colNoRemesadoImporteOriginal.Visible = True
        Me.colNoRemesadoImporteOriginal.VisibleIndex = 5
        Me.colNoRemesadoImporteOriginal.Width = 85
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'fRemesas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fRemesas"
        Me.Text = "fRemesas"
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsRemesas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemesasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.chkEnviada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDRemesa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempBanco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkBanco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoEfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTipoEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiposEfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaValor.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkIDRemesa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaCreacion.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaCreacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormaEfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormaEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEfectosRemesados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dtHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSeleccionEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEfectosSinRemesar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSeleccionEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtIDRemesa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkIDRemesa As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cboTipoEfecto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFormaEfecto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFechaValor As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFechaCreacion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTempBanco As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkBanco As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents chkEnviada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dgEfectos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvEfectos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSubir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBajar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dgSeleccionEfectos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSeleccionEfectos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RemesasDS1 As EnlaceDatos.RemesasDS
    Friend WithEvents bsRemesas As System.Windows.Forms.BindingSource
    Friend WithEvents TiposEfectosDS1 As EnlaceDatos.TiposEfectosDS
    Friend WithEvents FormasEfectosDS1 As EnlaceDatos.FormasEfectosDS
    Friend WithEvents bsTipoEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents bsFormaEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents EfectosDS1 As EnlaceDatos.EfectosDS
    Friend WithEvents bsEfectosRemesados As System.Windows.Forms.BindingSource
    Friend WithEvents bsEfectosSinRemesar As System.Windows.Forms.BindingSource
    Friend WithEvents colRemesadoIDEfecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemesadoSujetoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemesadoFechaVencimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemesadoTempFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemesadoTempSujeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemesadoTempImportePendiente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoRemesadoIDEfecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoRemesadoSujetoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoRemesadoFechaVencimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoRemesadoTempFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoRemesadoTempSujeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoRemesadoTempImportePendiente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsbActualizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGenerarArchivo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents colRemesadoTempImporteOriginal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoRemesadoImporteOriginal As DevExpress.XtraGrid.Columns.GridColumn
End Class
