Partial Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentContabilidad()
        CType(Me.txtAV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpCompras.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.chkOC10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOC9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOC8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOC7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.chkFC10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFC9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFC8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFC7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.chkAC10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAC9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAC8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAC7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpOtros.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.chkMontaje10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMontaje9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMontaje8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMontaje7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMontaje6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMontaje5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMontaje4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMontaje3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMontaje2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMontaje1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontaje1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpBusquedas.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsColumnasArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColumnasMantenimientoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsColumnasClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.dgProveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsColumnasProveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametrizablesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsSugerenciaCodigo
        '
        Me.bsSugerenciaCodigo.DataMember = "sugerencia_codigo"
        Me.bsSugerenciaCodigo.DataSource = Me.SugerenciaCodigosDS1
        '
        'SugerenciaCodigosDS1
        '
        Me.SugerenciaCodigosDS1.DataSetName = "SugerenciaCodigosDS"
        Me.SugerenciaCodigosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(868, 25)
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
        'gcMenu
        '
        Me.gcMenu.Controls.Add(Me.PanelControl3)
        Me.gcMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcMenu.Location = New System.Drawing.Point(0, 0)
        Me.gcMenu.Name = "gcMenu"
        Me.gcMenu.Size = New System.Drawing.Size(167, 629)
        Me.gcMenu.TabIndex = 47
        Me.gcMenu.Text = "Configuración"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.rgMenu)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(163, 607)
        Me.PanelControl3.TabIndex = 5
        '
        'rgMenu
        '
        Me.rgMenu.Location = New System.Drawing.Point(10, 3)
        Me.rgMenu.Name = "rgMenu"
        Me.rgMenu.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgMenu.Properties.Appearance.Options.UseBackColor = True
        Me.rgMenu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgMenu.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("General", "General"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Usuarios", "Usuarios"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Contabilidad", "Contabilidad"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Parametrizables", "Parametrizables"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Busquedas", "Busquedas")})
        Me.rgMenu.Size = New System.Drawing.Size(141, 129)
        Me.rgMenu.TabIndex = 1
        '
        'bsSugerenciaMovimientos
        '
        Me.bsSugerenciaMovimientos.DataMember = "Sugerencia_Movimientos"
        Me.bsSugerenciaMovimientos.DataSource = Me.SugerenciaMovimientosDS1
        '
        'SugerenciaMovimientosDS1
        '
        Me.SugerenciaMovimientosDS1.DataSetName = "SugerenciaMovimientosDS"
        Me.SugerenciaMovimientosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsUsuarios
        '
        Me.bsUsuarios.DataMember = "usuarios"
        Me.bsUsuarios.DataSource = Me.UsuariosDS1
        '
        'UsuariosDS1
        '
        Me.UsuariosDS1.DataSetName = "UsuariosDS"
        Me.UsuariosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsPermisosSinAsignar
        '
        Me.bsPermisosSinAsignar.DataMember = "permisos"
        Me.bsPermisosSinAsignar.DataSource = Me.PermisosDS1
        Me.bsPermisosSinAsignar.Filter = "TempSeleccionado=False"
        '
        'PermisosDS1
        '
        Me.PermisosDS1.DataSetName = "PermisosDS"
        Me.PermisosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsPermisosAsignados
        '
        Me.bsPermisosAsignados.DataMember = "permisos"
        Me.bsPermisosAsignados.DataSource = Me.PermisosDS1
        Me.bsPermisosAsignados.Filter = "TempSeleccionado=True"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'tpContabilidad
        '
        Me.tpContabilidad.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpContabilidad.Controls.Add(Me.txtDigitosContabilidad)
        Me.tpContabilidad.Controls.Add(Me.LabelControl28)
        Me.tpContabilidad.Controls.Add(Me.GroupBox2)
        Me.tpContabilidad.Controls.Add(Me.GroupBox1)
        Me.tpContabilidad.Name = "tpContabilidad"
        Me.tpContabilidad.Size = New System.Drawing.Size(692, 598)
        Me.tpContabilidad.Text = "Contabilidad"
        '
        'txtDigitosContabilidad
        '
        Me.txtDigitosContabilidad.EditValue = ""
        Me.txtDigitosContabilidad.Location = New System.Drawing.Point(93, 14)
        Me.txtDigitosContabilidad.Name = "txtDigitosContabilidad"
        Me.txtDigitosContabilidad.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDigitosContabilidad.Size = New System.Drawing.Size(74, 20)
        Me.txtDigitosContabilidad.TabIndex = 0
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(40, 17)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl28.TabIndex = 2
        Me.LabelControl28.Text = "Nº Dígitos"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.cboPortesAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.txtPortesAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.cboPortesCargoCompras)
        Me.GroupBox2.Controls.Add(Me.txtPortesCargoCompras)
        Me.GroupBox2.Controls.Add(Me.LabelControl26)
        Me.GroupBox2.Controls.Add(Me.cboREquivalenciaAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.txtREquivalenciaAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.cboREquivalenciaCargoCompras)
        Me.GroupBox2.Controls.Add(Me.txtREquivalenciaCargoCompras)
        Me.GroupBox2.Controls.Add(Me.LabelControl27)
        Me.GroupBox2.Controls.Add(Me.cboIVASoportadoAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.txtIVASoportadoAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.cboIVASoportadoCargoCompras)
        Me.GroupBox2.Controls.Add(Me.txtIVASoportadoCargoCompras)
        Me.GroupBox2.Controls.Add(Me.LabelControl32)
        Me.GroupBox2.Controls.Add(Me.cboRetencionCargoCompras)
        Me.GroupBox2.Controls.Add(Me.txtRetencionCargoCompras)
        Me.GroupBox2.Controls.Add(Me.LabelControl33)
        Me.GroupBox2.Controls.Add(Me.cboRFinancieroAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.txtRFinancieroAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.cboRFinancieroCargoCompras)
        Me.GroupBox2.Controls.Add(Me.txtRFinancieroCargoCompras)
        Me.GroupBox2.Controls.Add(Me.LabelControl34)
        Me.GroupBox2.Controls.Add(Me.cboDtoPPagoAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.txtDtoPPagoAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.cboDtoPPagoCargoCompras)
        Me.GroupBox2.Controls.Add(Me.txtDtoPPagoCargoCompras)
        Me.GroupBox2.Controls.Add(Me.LabelControl35)
        Me.GroupBox2.Controls.Add(Me.LabelControl36)
        Me.GroupBox2.Controls.Add(Me.cboTotalFacturaAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.txtTotalFacturaAbonoCompras)
        Me.GroupBox2.Controls.Add(Me.cboTotalFacturaCargoCompras)
        Me.GroupBox2.Controls.Add(Me.LabelControl37)
        Me.GroupBox2.Controls.Add(Me.LabelControl38)
        Me.GroupBox2.Controls.Add(Me.LabelControl39)
        Me.GroupBox2.Controls.Add(Me.txtTotalFacturaCargoCompras)
        Me.GroupBox2.Controls.Add(Me.LabelControl40)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 296)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(683, 250)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cuentas Contables Compras"
        '
        'cboPortesAbonoCompras
        '
        Me.cboPortesAbonoCompras.Location = New System.Drawing.Point(336, 178)
        Me.cboPortesAbonoCompras.Name = "cboPortesAbonoCompras"
        Me.cboPortesAbonoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPortesAbonoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboPortesAbonoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPortesAbonoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboPortesAbonoCompras.TabIndex = 23
        '
        'txtPortesAbonoCompras
        '
        Me.txtPortesAbonoCompras.EditValue = ""
        Me.txtPortesAbonoCompras.Location = New System.Drawing.Point(256, 178)
        Me.txtPortesAbonoCompras.Name = "txtPortesAbonoCompras"
        Me.txtPortesAbonoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPortesAbonoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtPortesAbonoCompras.TabIndex = 22
        '
        'cboPortesCargoCompras
        '
        Me.cboPortesCargoCompras.Location = New System.Drawing.Point(170, 178)
        Me.cboPortesCargoCompras.Name = "cboPortesCargoCompras"
        Me.cboPortesCargoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPortesCargoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboPortesCargoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPortesCargoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboPortesCargoCompras.TabIndex = 21
        '
        'txtPortesCargoCompras
        '
        Me.txtPortesCargoCompras.EditValue = ""
        Me.txtPortesCargoCompras.Location = New System.Drawing.Point(90, 178)
        Me.txtPortesCargoCompras.Name = "txtPortesCargoCompras"
        Me.txtPortesCargoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPortesCargoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtPortesCargoCompras.TabIndex = 20
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(53, 181)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl26.TabIndex = 40
        Me.LabelControl26.Text = "Portes"
        '
        'cboREquivalenciaAbonoCompras
        '
        Me.cboREquivalenciaAbonoCompras.Location = New System.Drawing.Point(336, 152)
        Me.cboREquivalenciaAbonoCompras.Name = "cboREquivalenciaAbonoCompras"
        Me.cboREquivalenciaAbonoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboREquivalenciaAbonoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboREquivalenciaAbonoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboREquivalenciaAbonoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboREquivalenciaAbonoCompras.TabIndex = 19
        '
        'txtREquivalenciaAbonoCompras
        '
        Me.txtREquivalenciaAbonoCompras.EditValue = ""
        Me.txtREquivalenciaAbonoCompras.Location = New System.Drawing.Point(256, 152)
        Me.txtREquivalenciaAbonoCompras.Name = "txtREquivalenciaAbonoCompras"
        Me.txtREquivalenciaAbonoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtREquivalenciaAbonoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtREquivalenciaAbonoCompras.TabIndex = 18
        '
        'cboREquivalenciaCargoCompras
        '
        Me.cboREquivalenciaCargoCompras.Location = New System.Drawing.Point(170, 152)
        Me.cboREquivalenciaCargoCompras.Name = "cboREquivalenciaCargoCompras"
        Me.cboREquivalenciaCargoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboREquivalenciaCargoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboREquivalenciaCargoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboREquivalenciaCargoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboREquivalenciaCargoCompras.TabIndex = 17
        '
        'txtREquivalenciaCargoCompras
        '
        Me.txtREquivalenciaCargoCompras.EditValue = ""
        Me.txtREquivalenciaCargoCompras.Location = New System.Drawing.Point(90, 152)
        Me.txtREquivalenciaCargoCompras.Name = "txtREquivalenciaCargoCompras"
        Me.txtREquivalenciaCargoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtREquivalenciaCargoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtREquivalenciaCargoCompras.TabIndex = 16
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(11, 155)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl27.TabIndex = 35
        Me.LabelControl27.Text = "R. Equivalencia"
        '
        'cboIVASoportadoAbonoCompras
        '
        Me.cboIVASoportadoAbonoCompras.Location = New System.Drawing.Point(336, 126)
        Me.cboIVASoportadoAbonoCompras.Name = "cboIVASoportadoAbonoCompras"
        Me.cboIVASoportadoAbonoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIVASoportadoAbonoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboIVASoportadoAbonoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIVASoportadoAbonoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboIVASoportadoAbonoCompras.TabIndex = 15
        '
        'txtIVASoportadoAbonoCompras
        '
        Me.txtIVASoportadoAbonoCompras.EditValue = ""
        Me.txtIVASoportadoAbonoCompras.Location = New System.Drawing.Point(256, 126)
        Me.txtIVASoportadoAbonoCompras.Name = "txtIVASoportadoAbonoCompras"
        Me.txtIVASoportadoAbonoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtIVASoportadoAbonoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtIVASoportadoAbonoCompras.TabIndex = 14
        '
        'cboIVASoportadoCargoCompras
        '
        Me.cboIVASoportadoCargoCompras.Location = New System.Drawing.Point(170, 126)
        Me.cboIVASoportadoCargoCompras.Name = "cboIVASoportadoCargoCompras"
        Me.cboIVASoportadoCargoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIVASoportadoCargoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboIVASoportadoCargoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIVASoportadoCargoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboIVASoportadoCargoCompras.TabIndex = 13
        '
        'txtIVASoportadoCargoCompras
        '
        Me.txtIVASoportadoCargoCompras.EditValue = ""
        Me.txtIVASoportadoCargoCompras.Location = New System.Drawing.Point(90, 126)
        Me.txtIVASoportadoCargoCompras.Name = "txtIVASoportadoCargoCompras"
        Me.txtIVASoportadoCargoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtIVASoportadoCargoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtIVASoportadoCargoCompras.TabIndex = 12
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(14, 129)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl32.TabIndex = 26
        Me.LabelControl32.Text = "IVA Soportado"
        '
        'cboRetencionCargoCompras
        '
        Me.cboRetencionCargoCompras.Location = New System.Drawing.Point(170, 204)
        Me.cboRetencionCargoCompras.Name = "cboRetencionCargoCompras"
        Me.cboRetencionCargoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRetencionCargoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboRetencionCargoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRetencionCargoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboRetencionCargoCompras.TabIndex = 25
        '
        'txtRetencionCargoCompras
        '
        Me.txtRetencionCargoCompras.EditValue = ""
        Me.txtRetencionCargoCompras.Location = New System.Drawing.Point(90, 204)
        Me.txtRetencionCargoCompras.Name = "txtRetencionCargoCompras"
        Me.txtRetencionCargoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtRetencionCargoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtRetencionCargoCompras.TabIndex = 24
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(36, 207)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl33.TabIndex = 23
        Me.LabelControl33.Text = "Retención"
        '
        'cboRFinancieroAbonoCompras
        '
        Me.cboRFinancieroAbonoCompras.Location = New System.Drawing.Point(337, 100)
        Me.cboRFinancieroAbonoCompras.Name = "cboRFinancieroAbonoCompras"
        Me.cboRFinancieroAbonoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRFinancieroAbonoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboRFinancieroAbonoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRFinancieroAbonoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboRFinancieroAbonoCompras.TabIndex = 11
        '
        'txtRFinancieroAbonoCompras
        '
        Me.txtRFinancieroAbonoCompras.EditValue = ""
        Me.txtRFinancieroAbonoCompras.Location = New System.Drawing.Point(257, 100)
        Me.txtRFinancieroAbonoCompras.Name = "txtRFinancieroAbonoCompras"
        Me.txtRFinancieroAbonoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtRFinancieroAbonoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtRFinancieroAbonoCompras.TabIndex = 10
        '
        'cboRFinancieroCargoCompras
        '
        Me.cboRFinancieroCargoCompras.Location = New System.Drawing.Point(170, 100)
        Me.cboRFinancieroCargoCompras.Name = "cboRFinancieroCargoCompras"
        Me.cboRFinancieroCargoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRFinancieroCargoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboRFinancieroCargoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRFinancieroCargoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboRFinancieroCargoCompras.TabIndex = 9
        '
        'txtRFinancieroCargoCompras
        '
        Me.txtRFinancieroCargoCompras.EditValue = ""
        Me.txtRFinancieroCargoCompras.Location = New System.Drawing.Point(90, 100)
        Me.txtRFinancieroCargoCompras.Name = "txtRFinancieroCargoCompras"
        Me.txtRFinancieroCargoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtRFinancieroCargoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtRFinancieroCargoCompras.TabIndex = 8
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(21, 103)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl34.TabIndex = 18
        Me.LabelControl34.Text = "R. Financiero"
        '
        'cboDtoPPagoAbonoCompras
        '
        Me.cboDtoPPagoAbonoCompras.Location = New System.Drawing.Point(337, 74)
        Me.cboDtoPPagoAbonoCompras.Name = "cboDtoPPagoAbonoCompras"
        Me.cboDtoPPagoAbonoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDtoPPagoAbonoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboDtoPPagoAbonoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboDtoPPagoAbonoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboDtoPPagoAbonoCompras.TabIndex = 7
        '
        'txtDtoPPagoAbonoCompras
        '
        Me.txtDtoPPagoAbonoCompras.EditValue = ""
        Me.txtDtoPPagoAbonoCompras.Location = New System.Drawing.Point(257, 74)
        Me.txtDtoPPagoAbonoCompras.Name = "txtDtoPPagoAbonoCompras"
        Me.txtDtoPPagoAbonoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDtoPPagoAbonoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtDtoPPagoAbonoCompras.TabIndex = 6
        '
        'cboDtoPPagoCargoCompras
        '
        Me.cboDtoPPagoCargoCompras.Location = New System.Drawing.Point(170, 74)
        Me.cboDtoPPagoCargoCompras.Name = "cboDtoPPagoCargoCompras"
        Me.cboDtoPPagoCargoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDtoPPagoCargoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboDtoPPagoCargoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboDtoPPagoCargoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboDtoPPagoCargoCompras.TabIndex = 5
        '
        'txtDtoPPagoCargoCompras
        '
        Me.txtDtoPPagoCargoCompras.EditValue = ""
        Me.txtDtoPPagoCargoCompras.Location = New System.Drawing.Point(90, 74)
        Me.txtDtoPPagoCargoCompras.Name = "txtDtoPPagoCargoCompras"
        Me.txtDtoPPagoCargoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDtoPPagoCargoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtDtoPPagoCargoCompras.TabIndex = 4
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(23, 77)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl35.TabIndex = 13
        Me.LabelControl35.Text = "Dto. P. Pago"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(362, 29)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl36.TabIndex = 12
        Me.LabelControl36.Text = "D/H"
        '
        'cboTotalFacturaAbonoCompras
        '
        Me.cboTotalFacturaAbonoCompras.Location = New System.Drawing.Point(337, 48)
        Me.cboTotalFacturaAbonoCompras.Name = "cboTotalFacturaAbonoCompras"
        Me.cboTotalFacturaAbonoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTotalFacturaAbonoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboTotalFacturaAbonoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTotalFacturaAbonoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboTotalFacturaAbonoCompras.TabIndex = 3
        '
        'txtTotalFacturaAbonoCompras
        '
        Me.txtTotalFacturaAbonoCompras.EditValue = ""
        Me.txtTotalFacturaAbonoCompras.Location = New System.Drawing.Point(257, 48)
        Me.txtTotalFacturaAbonoCompras.Name = "txtTotalFacturaAbonoCompras"
        Me.txtTotalFacturaAbonoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTotalFacturaAbonoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtTotalFacturaAbonoCompras.TabIndex = 2
        '
        'cboTotalFacturaCargoCompras
        '
        Me.cboTotalFacturaCargoCompras.Location = New System.Drawing.Point(170, 48)
        Me.cboTotalFacturaCargoCompras.Name = "cboTotalFacturaCargoCompras"
        Me.cboTotalFacturaCargoCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTotalFacturaCargoCompras.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboTotalFacturaCargoCompras.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTotalFacturaCargoCompras.Size = New System.Drawing.Size(72, 20)
        Me.cboTotalFacturaCargoCompras.TabIndex = 1
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Location = New System.Drawing.Point(264, 29)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl37.TabIndex = 7
        Me.LabelControl37.Text = "Cta. Abono"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Location = New System.Drawing.Point(195, 29)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl38.TabIndex = 6
        Me.LabelControl38.Text = "D/H"
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Location = New System.Drawing.Point(98, 29)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl39.TabIndex = 5
        Me.LabelControl39.Text = "Cta. Cargo"
        '
        'txtTotalFacturaCargoCompras
        '
        Me.txtTotalFacturaCargoCompras.EditValue = ""
        Me.txtTotalFacturaCargoCompras.Location = New System.Drawing.Point(90, 48)
        Me.txtTotalFacturaCargoCompras.Name = "txtTotalFacturaCargoCompras"
        Me.txtTotalFacturaCargoCompras.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTotalFacturaCargoCompras.Size = New System.Drawing.Size(74, 20)
        Me.txtTotalFacturaCargoCompras.TabIndex = 0
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(20, 51)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl40.TabIndex = 0
        Me.LabelControl40.Text = "Total Factura"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cboPortesAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.txtPortesAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.cboPortesCargoVentas)
        Me.GroupBox1.Controls.Add(Me.txtPortesCargoVentas)
        Me.GroupBox1.Controls.Add(Me.LabelControl24)
        Me.GroupBox1.Controls.Add(Me.cboREquivalenciaAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.txtREquivalenciaAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.cboREquivalenciaCargoVentas)
        Me.GroupBox1.Controls.Add(Me.txtREquivalenciaCargoVentas)
        Me.GroupBox1.Controls.Add(Me.LabelControl25)
        Me.GroupBox1.Controls.Add(Me.cboIVARepercutidoAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.txtIVARepercutidoAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.cboIVARepercutidoCargoVentas)
        Me.GroupBox1.Controls.Add(Me.txtIVARepercutidoCargoVentas)
        Me.GroupBox1.Controls.Add(Me.LabelControl23)
        Me.GroupBox1.Controls.Add(Me.cboGastoBancarioCargoVentas)
        Me.GroupBox1.Controls.Add(Me.txtGastoBancarioCargoVentas)
        Me.GroupBox1.Controls.Add(Me.LabelControl18)
        Me.GroupBox1.Controls.Add(Me.cboRFinancieroAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.txtRFinancieroAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.cboRFinancieroCargoVentas)
        Me.GroupBox1.Controls.Add(Me.txtRFinancieroCargoVentas)
        Me.GroupBox1.Controls.Add(Me.LabelControl17)
        Me.GroupBox1.Controls.Add(Me.cboDtoPPagoAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.txtDtoPPagoAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.cboDtoPPagoCargoVentas)
        Me.GroupBox1.Controls.Add(Me.txtDtoPPagoCargoVentas)
        Me.GroupBox1.Controls.Add(Me.LabelControl15)
        Me.GroupBox1.Controls.Add(Me.LabelControl16)
        Me.GroupBox1.Controls.Add(Me.cboTotalFacturaAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.txtTotalFacturaAbonoVentas)
        Me.GroupBox1.Controls.Add(Me.cboTotalFacturaCargoVentas)
        Me.GroupBox1.Controls.Add(Me.LabelControl14)
        Me.GroupBox1.Controls.Add(Me.LabelControl13)
        Me.GroupBox1.Controls.Add(Me.LabelControl12)
        Me.GroupBox1.Controls.Add(Me.txtTotalFacturaCargoVentas)
        Me.GroupBox1.Controls.Add(Me.LabelControl11)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(683, 250)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cuentas Contables Ventas"
    End Sub

End Class
