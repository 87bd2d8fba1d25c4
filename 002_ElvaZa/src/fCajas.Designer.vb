<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fCajas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fCajas))
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsCajas = New System.Windows.Forms.BindingSource(Me.components)
        Me.CajasDS1 = New EnlaceDatos.CajasDS
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkImprimirTicket = New DevExpress.XtraEditors.CheckEdit
        Me.linkClienteID = New DevExpress.XtraEditors.HyperLinkEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.txtTempCliente = New DevExpress.XtraEditors.TextEdit
        Me.linkCliente = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.cboBancos = New DevExpress.XtraEditors.LookUpEdit
        Me.bsBancos = New System.Windows.Forms.BindingSource(Me.components)
        Me.BancosDS1 = New EnlaceDatos.BancosDS
        Me.txtIDCaja = New DevExpress.XtraEditors.TextEdit
        Me.linkCaja = New DevExpress.XtraEditors.HyperLinkEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtNombreTienda = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtCabeceraTicket = New DevExpress.XtraEditors.MemoEdit
        Me.txtPieTicket = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.cblImpresoras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.bsCajas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CajasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.chkImprimirTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkClienteID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBancos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBancos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIDCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreTienda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCabeceraTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPieTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cblImpresoras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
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
        Me.pnlNavegacion.TabIndex = 54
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
        Me.DataNavigator1.DataSource = Me.bsCajas
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsCajas
        '
        Me.bsCajas.DataMember = "Cajas"
        Me.bsCajas.DataSource = Me.CajasDS1
        '
        'CajasDS1
        '
        Me.CajasDS1.CampoCabecera = "IDCaja"
        Me.CajasDS1.ColumnaAgrupacion = ""
        Me.CajasDS1.ColumnaDevolver = "IDCaja"
        Me.CajasDS1.ColumnaOrdenacion = "Codigo"
        Me.CajasDS1.ColumnasMantenimiento = CType(resources.GetObject("CajasDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.CajasDS1.DataSetName = "CajasDS"
        Me.CajasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.CajasDS1.TablaMantenimiento = Me.CajasDS1.Cajas
        Me.CajasDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.chkImprimirTicket)
        Me.GroupBox1.Controls.Add(Me.linkClienteID)
        Me.GroupBox1.Controls.Add(Me.TextEdit2)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.TextEdit1)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.txtTempCliente)
        Me.GroupBox1.Controls.Add(Me.linkCliente)
        Me.GroupBox1.Controls.Add(Me.txtCodigo)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.cboBancos)
        Me.GroupBox1.Controls.Add(Me.txtIDCaja)
        Me.GroupBox1.Controls.Add(Me.linkCaja)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 164)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'chkImprimirTicket
        '
        Me.chkImprimirTicket.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "ImprimirTicket", True))
        Me.chkImprimirTicket.Location = New System.Drawing.Point(474, 106)
        Me.chkImprimirTicket.Name = "chkImprimirTicket"
        Me.chkImprimirTicket.Properties.Caption = "Imprimir Ticket por Defecto"
        Me.chkImprimirTicket.Size = New System.Drawing.Size(198, 19)
        Me.chkImprimirTicket.TabIndex = 4
        '
        'linkClienteID
        '
        Me.linkClienteID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "ClienteID", True))
        Me.linkClienteID.Location = New System.Drawing.Point(254, 52)
        Me.linkClienteID.Name = "linkClienteID"
        Me.linkClienteID.Properties.ReadOnly = True
        Me.linkClienteID.Size = New System.Drawing.Size(68, 20)
        Me.linkClienteID.TabIndex = 23
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "TempVendedor", True))
        Me.TextEdit2.Location = New System.Drawing.Point(254, 131)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit2.TabIndex = 21
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(118, 134)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl8.TabIndex = 22
        Me.LabelControl8.Text = "Vendedor Actual de la Caja"
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "TempEstadoCajaTexto", True))
        Me.TextEdit1.Location = New System.Drawing.Point(254, 105)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit1.TabIndex = 19
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(131, 108)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(117, 13)
        Me.LabelControl7.TabIndex = 20
        Me.LabelControl7.Text = "Estado Actual de la Caja"
        '
        'txtTempCliente
        '
        Me.txtTempCliente.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "TempCliente", True))
        Me.txtTempCliente.Location = New System.Drawing.Point(328, 53)
        Me.txtTempCliente.Name = "txtTempCliente"
        Me.txtTempCliente.Size = New System.Drawing.Size(344, 20)
        Me.txtTempCliente.TabIndex = 2
        Me.txtTempCliente.Tag = "EntradaDatos"
        '
        'linkCliente
        '
        Me.linkCliente.EditValue = "Cliente TPV"
        Me.linkCliente.Location = New System.Drawing.Point(169, 54)
        Me.linkCliente.Name = "linkCliente"
        Me.linkCliente.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkCliente.Properties.Appearance.Options.UseBackColor = True
        Me.linkCliente.Properties.Appearance.Options.UseTextOptions = True
        Me.linkCliente.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkCliente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkCliente.Size = New System.Drawing.Size(79, 18)
        Me.linkCliente.TabIndex = 1
        '
        'txtCodigo
        '
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "Codigo", True))
        Me.txtCodigo.Location = New System.Drawing.Point(254, 19)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(418, 20)
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.Tag = "EntradaDatos"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(211, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Nombre"
        '
        'cboBancos
        '
        Me.cboBancos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "BancoID", True))
        Me.cboBancos.Location = New System.Drawing.Point(254, 79)
        Me.cboBancos.Name = "cboBancos"
        Me.cboBancos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBancos.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nombre", "Banco", 39, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboBancos.Properties.DataSource = Me.bsBancos
        Me.cboBancos.Properties.DisplayMember = "Nombre"
        Me.cboBancos.Properties.NullText = ""
        Me.cboBancos.Properties.ValueMember = "IDBanco"
        Me.cboBancos.Size = New System.Drawing.Size(182, 20)
        Me.cboBancos.TabIndex = 3
        Me.cboBancos.Tag = "EntradaDatos"
        '
        'bsBancos
        '
        Me.bsBancos.DataMember = "Bancos"
        Me.bsBancos.DataSource = Me.BancosDS1
        '
        'BancosDS1
        '
        Me.BancosDS1.CampoCabecera = "IDBanco"
        Me.BancosDS1.ColumnaAgrupacion = ""
        Me.BancosDS1.ColumnaDevolver = "IDBanco"
        Me.BancosDS1.ColumnaOrdenacion = "Nombre"
        Me.BancosDS1.ColumnasMantenimiento = CType(resources.GetObject("BancosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.BancosDS1.DataSetName = "BancosDS"
        Me.BancosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.BancosDS1.TablaMantenimiento = Me.BancosDS1.Bancos
        Me.BancosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'txtIDCaja
        '
        Me.txtIDCaja.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "IDCaja", True))
        Me.txtIDCaja.Location = New System.Drawing.Point(91, 20)
        Me.txtIDCaja.Name = "txtIDCaja"
        Me.txtIDCaja.Properties.ReadOnly = True
        Me.txtIDCaja.Size = New System.Drawing.Size(100, 20)
        Me.txtIDCaja.TabIndex = 0
        '
        'linkCaja
        '
        Me.linkCaja.EditValue = "Nº Caja"
        Me.linkCaja.Location = New System.Drawing.Point(6, 21)
        Me.linkCaja.Name = "linkCaja"
        Me.linkCaja.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkCaja.Properties.Appearance.Options.UseBackColor = True
        Me.linkCaja.Properties.Appearance.Options.UseTextOptions = True
        Me.linkCaja.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkCaja.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkCaja.Size = New System.Drawing.Size(79, 18)
        Me.linkCaja.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(219, 82)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "Banco"
        '
        'txtNombreTienda
        '
        Me.txtNombreTienda.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "NombreTienda", True))
        Me.txtNombreTienda.Location = New System.Drawing.Point(91, 56)
        Me.txtNombreTienda.Name = "txtNombreTienda"
        Me.txtNombreTienda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreTienda.Properties.Appearance.Options.UseFont = True
        Me.txtNombreTienda.Size = New System.Drawing.Size(345, 49)
        Me.txtNombreTienda.TabIndex = 1
        Me.txtNombreTienda.Tag = "EntradaDatos"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(22, 59)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Tienda Ticket"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(8, 114)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl3.TabIndex = 13
        Me.LabelControl3.Text = "Cabecera Ticket"
        '
        'txtCabeceraTicket
        '
        Me.txtCabeceraTicket.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "CabeceraTicket", True))
        Me.txtCabeceraTicket.Location = New System.Drawing.Point(91, 111)
        Me.txtCabeceraTicket.Name = "txtCabeceraTicket"
        Me.txtCabeceraTicket.Size = New System.Drawing.Size(345, 71)
        Me.txtCabeceraTicket.TabIndex = 2
        Me.txtCabeceraTicket.Tag = "EntradaDatos"
        '
        'txtPieTicket
        '
        Me.txtPieTicket.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "PieTicket", True))
        Me.txtPieTicket.Location = New System.Drawing.Point(91, 188)
        Me.txtPieTicket.Name = "txtPieTicket"
        Me.txtPieTicket.Size = New System.Drawing.Size(345, 71)
        Me.txtPieTicket.TabIndex = 3
        Me.txtPieTicket.Tag = "EntradaDatos"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(40, 191)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl4.TabIndex = 15
        Me.LabelControl4.Text = "Pie Ticket"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(36, 33)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl6.TabIndex = 19
        Me.LabelControl6.Text = "Impresora"
        '
        'cblImpresoras
        '
        Me.cblImpresoras.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCajas, "Impresora", True))
        Me.cblImpresoras.Location = New System.Drawing.Point(91, 30)
        Me.cblImpresoras.Name = "cblImpresoras"
        Me.cblImpresoras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cblImpresoras.Size = New System.Drawing.Size(345, 20)
        Me.cblImpresoras.TabIndex = 0
        Me.cblImpresoras.Tag = "EntradaDatos"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.cblImpresoras)
        Me.GroupBox2.Controls.Add(Me.txtCabeceraTicket)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.txtNombreTienda)
        Me.GroupBox2.Controls.Add(Me.txtPieTicket)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 182)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 284)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Configuración Ticket"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'fCajas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fCajas"
        Me.Text = "fCajas"
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsCajas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CajasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.chkImprimirTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkClienteID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBancos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBancos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreTienda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCabeceraTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPieTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cblImpresoras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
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
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIDCaja As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkCaja As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtTempCliente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkCliente As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtNombreTienda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCabeceraTicket As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPieTicket As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboBancos As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cblImpresoras As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bsBancos As System.Windows.Forms.BindingSource
    Friend WithEvents BancosDS1 As EnlaceDatos.BancosDS
    Friend WithEvents CajasDS1 As EnlaceDatos.CajasDS
    Friend WithEvents bsCajas As System.Windows.Forms.BindingSource
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents linkClienteID As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents chkImprimirTicket As DevExpress.XtraEditors.CheckEdit
End Class
