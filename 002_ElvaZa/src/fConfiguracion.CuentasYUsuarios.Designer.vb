Partial Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentCuentasYUsuarios()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConfiguracion))
        '
        'cboPortesAbonoVentas
        '
        Me.cboPortesAbonoVentas.Location = New System.Drawing.Point(336, 178)
        Me.cboPortesAbonoVentas.Name = "cboPortesAbonoVentas"
        Me.cboPortesAbonoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPortesAbonoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboPortesAbonoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPortesAbonoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboPortesAbonoVentas.TabIndex = 23
        '
        'txtPortesAbonoVentas
        '
        Me.txtPortesAbonoVentas.EditValue = ""
        Me.txtPortesAbonoVentas.Location = New System.Drawing.Point(256, 178)
        Me.txtPortesAbonoVentas.Name = "txtPortesAbonoVentas"
        Me.txtPortesAbonoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPortesAbonoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtPortesAbonoVentas.TabIndex = 22
        '
        'cboPortesCargoVentas
        '
        Me.cboPortesCargoVentas.Location = New System.Drawing.Point(170, 178)
        Me.cboPortesCargoVentas.Name = "cboPortesCargoVentas"
        Me.cboPortesCargoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPortesCargoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboPortesCargoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPortesCargoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboPortesCargoVentas.TabIndex = 21
        '
        'txtPortesCargoVentas
        '
        Me.txtPortesCargoVentas.EditValue = ""
        Me.txtPortesCargoVentas.Location = New System.Drawing.Point(90, 178)
        Me.txtPortesCargoVentas.Name = "txtPortesCargoVentas"
        Me.txtPortesCargoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPortesCargoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtPortesCargoVentas.TabIndex = 20
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(53, 181)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl24.TabIndex = 40
        Me.LabelControl24.Text = "Portes"
        '
        'cboREquivalenciaAbonoVentas
        '
        Me.cboREquivalenciaAbonoVentas.Location = New System.Drawing.Point(336, 152)
        Me.cboREquivalenciaAbonoVentas.Name = "cboREquivalenciaAbonoVentas"
        Me.cboREquivalenciaAbonoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboREquivalenciaAbonoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboREquivalenciaAbonoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboREquivalenciaAbonoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboREquivalenciaAbonoVentas.TabIndex = 19
        '
        'txtREquivalenciaAbonoVentas
        '
        Me.txtREquivalenciaAbonoVentas.EditValue = ""
        Me.txtREquivalenciaAbonoVentas.Location = New System.Drawing.Point(256, 152)
        Me.txtREquivalenciaAbonoVentas.Name = "txtREquivalenciaAbonoVentas"
        Me.txtREquivalenciaAbonoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtREquivalenciaAbonoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtREquivalenciaAbonoVentas.TabIndex = 18
        '
        'cboREquivalenciaCargoVentas
        '
        Me.cboREquivalenciaCargoVentas.Location = New System.Drawing.Point(170, 152)
        Me.cboREquivalenciaCargoVentas.Name = "cboREquivalenciaCargoVentas"
        Me.cboREquivalenciaCargoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboREquivalenciaCargoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboREquivalenciaCargoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboREquivalenciaCargoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboREquivalenciaCargoVentas.TabIndex = 17
        '
        'txtREquivalenciaCargoVentas
        '
        Me.txtREquivalenciaCargoVentas.EditValue = ""
        Me.txtREquivalenciaCargoVentas.Location = New System.Drawing.Point(90, 152)
        Me.txtREquivalenciaCargoVentas.Name = "txtREquivalenciaCargoVentas"
        Me.txtREquivalenciaCargoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtREquivalenciaCargoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtREquivalenciaCargoVentas.TabIndex = 16
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(11, 155)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl25.TabIndex = 35
        Me.LabelControl25.Text = "R. Equivalencia"
        '
        'cboIVARepercutidoAbonoVentas
        '
        Me.cboIVARepercutidoAbonoVentas.Location = New System.Drawing.Point(336, 126)
        Me.cboIVARepercutidoAbonoVentas.Name = "cboIVARepercutidoAbonoVentas"
        Me.cboIVARepercutidoAbonoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIVARepercutidoAbonoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboIVARepercutidoAbonoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIVARepercutidoAbonoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboIVARepercutidoAbonoVentas.TabIndex = 15
        '
        'txtIVARepercutidoAbonoVentas
        '
        Me.txtIVARepercutidoAbonoVentas.EditValue = ""
        Me.txtIVARepercutidoAbonoVentas.Location = New System.Drawing.Point(256, 126)
        Me.txtIVARepercutidoAbonoVentas.Name = "txtIVARepercutidoAbonoVentas"
        Me.txtIVARepercutidoAbonoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtIVARepercutidoAbonoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtIVARepercutidoAbonoVentas.TabIndex = 14
        '
        'cboIVARepercutidoCargoVentas
        '
        Me.cboIVARepercutidoCargoVentas.Location = New System.Drawing.Point(170, 126)
        Me.cboIVARepercutidoCargoVentas.Name = "cboIVARepercutidoCargoVentas"
        Me.cboIVARepercutidoCargoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIVARepercutidoCargoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboIVARepercutidoCargoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIVARepercutidoCargoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboIVARepercutidoCargoVentas.TabIndex = 13
        '
        'txtIVARepercutidoCargoVentas
        '
        Me.txtIVARepercutidoCargoVentas.EditValue = ""
        Me.txtIVARepercutidoCargoVentas.Location = New System.Drawing.Point(90, 126)
        Me.txtIVARepercutidoCargoVentas.Name = "txtIVARepercutidoCargoVentas"
        Me.txtIVARepercutidoCargoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtIVARepercutidoCargoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtIVARepercutidoCargoVentas.TabIndex = 12
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(6, 129)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl23.TabIndex = 26
        Me.LabelControl23.Text = "IVA Repercutido"
        '
        'cboGastoBancarioCargoVentas
        '
        Me.cboGastoBancarioCargoVentas.Location = New System.Drawing.Point(170, 204)
        Me.cboGastoBancarioCargoVentas.Name = "cboGastoBancarioCargoVentas"
        Me.cboGastoBancarioCargoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGastoBancarioCargoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboGastoBancarioCargoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboGastoBancarioCargoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboGastoBancarioCargoVentas.TabIndex = 25
        '
        'txtGastoBancarioCargoVentas
        '
        Me.txtGastoBancarioCargoVentas.EditValue = ""
        Me.txtGastoBancarioCargoVentas.Location = New System.Drawing.Point(90, 204)
        Me.txtGastoBancarioCargoVentas.Name = "txtGastoBancarioCargoVentas"
        Me.txtGastoBancarioCargoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGastoBancarioCargoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtGastoBancarioCargoVentas.TabIndex = 24
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(12, 207)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl18.TabIndex = 23
        Me.LabelControl18.Text = "Gasto Bancario"
        '
        'cboRFinancieroAbonoVentas
        '
        Me.cboRFinancieroAbonoVentas.Location = New System.Drawing.Point(337, 100)
        Me.cboRFinancieroAbonoVentas.Name = "cboRFinancieroAbonoVentas"
        Me.cboRFinancieroAbonoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRFinancieroAbonoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboRFinancieroAbonoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboRFinancieroAbonoVentas.TabIndex = 11
        '
        'txtRFinancieroAbonoVentas
        '
        Me.txtRFinancieroAbonoVentas.EditValue = ""
        Me.txtRFinancieroAbonoVentas.Location = New System.Drawing.Point(257, 100)
        Me.txtRFinancieroAbonoVentas.Name = "txtRFinancieroAbonoVentas"
        Me.txtRFinancieroAbonoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtRFinancieroAbonoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtRFinancieroAbonoVentas.TabIndex = 10
        '
        'cboRFinancieroCargoVentas
        '
        Me.cboRFinancieroCargoVentas.Location = New System.Drawing.Point(170, 100)
        Me.cboRFinancieroCargoVentas.Name = "cboRFinancieroCargoVentas"
        Me.cboRFinancieroCargoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRFinancieroCargoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboRFinancieroCargoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRFinancieroCargoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboRFinancieroCargoVentas.TabIndex = 9
        '
        'txtRFinancieroCargoVentas
        '
        Me.txtRFinancieroCargoVentas.EditValue = ""
        Me.txtRFinancieroCargoVentas.Location = New System.Drawing.Point(90, 100)
        Me.txtRFinancieroCargoVentas.Name = "txtRFinancieroCargoVentas"
        Me.txtRFinancieroCargoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtRFinancieroCargoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtRFinancieroCargoVentas.TabIndex = 8
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(21, 103)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl17.TabIndex = 18
        Me.LabelControl17.Text = "R. Financiero"
        '
        'cboDtoPPagoAbonoVentas
        '
        Me.cboDtoPPagoAbonoVentas.Location = New System.Drawing.Point(337, 74)
        Me.cboDtoPPagoAbonoVentas.Name = "cboDtoPPagoAbonoVentas"
        Me.cboDtoPPagoAbonoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDtoPPagoAbonoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboDtoPPagoAbonoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboDtoPPagoAbonoVentas.TabIndex = 7
        '
        'txtDtoPPagoAbonoVentas
        '
        Me.txtDtoPPagoAbonoVentas.EditValue = ""
        Me.txtDtoPPagoAbonoVentas.Location = New System.Drawing.Point(257, 74)
        Me.txtDtoPPagoAbonoVentas.Name = "txtDtoPPagoAbonoVentas"
        Me.txtDtoPPagoAbonoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDtoPPagoAbonoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtDtoPPagoAbonoVentas.TabIndex = 6
        '
        'cboDtoPPagoCargoVentas
        '
        Me.cboDtoPPagoCargoVentas.Location = New System.Drawing.Point(170, 74)
        Me.cboDtoPPagoCargoVentas.Name = "cboDtoPPagoCargoVentas"
        Me.cboDtoPPagoCargoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDtoPPagoCargoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboDtoPPagoCargoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboDtoPPagoCargoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboDtoPPagoCargoVentas.TabIndex = 5
        '
        'txtDtoPPagoCargoVentas
        '
        Me.txtDtoPPagoCargoVentas.EditValue = ""
        Me.txtDtoPPagoCargoVentas.Location = New System.Drawing.Point(90, 74)
        Me.txtDtoPPagoCargoVentas.Name = "txtDtoPPagoCargoVentas"
        Me.txtDtoPPagoCargoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDtoPPagoCargoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtDtoPPagoCargoVentas.TabIndex = 4
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(23, 77)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl15.TabIndex = 13
        Me.LabelControl15.Text = "Dto. P. Pago"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(362, 29)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl16.TabIndex = 12
        Me.LabelControl16.Text = "D/H"
        '
        'cboTotalFacturaAbonoVentas
        '
        Me.cboTotalFacturaAbonoVentas.Location = New System.Drawing.Point(337, 48)
        Me.cboTotalFacturaAbonoVentas.Name = "cboTotalFacturaAbonoVentas"
        Me.cboTotalFacturaAbonoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTotalFacturaAbonoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboTotalFacturaAbonoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboTotalFacturaAbonoVentas.TabIndex = 3
        '
        'txtTotalFacturaAbonoVentas
        '
        Me.txtTotalFacturaAbonoVentas.EditValue = ""
        Me.txtTotalFacturaAbonoVentas.Location = New System.Drawing.Point(257, 48)
        Me.txtTotalFacturaAbonoVentas.Name = "txtTotalFacturaAbonoVentas"
        Me.txtTotalFacturaAbonoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTotalFacturaAbonoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtTotalFacturaAbonoVentas.TabIndex = 2
        '
        'cboTotalFacturaCargoVentas
        '
        Me.cboTotalFacturaCargoVentas.Location = New System.Drawing.Point(170, 48)
        Me.cboTotalFacturaCargoVentas.Name = "cboTotalFacturaCargoVentas"
        Me.cboTotalFacturaCargoVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTotalFacturaCargoVentas.Properties.Items.AddRange(New Object() {"Debe", "Haber"})
        Me.cboTotalFacturaCargoVentas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTotalFacturaCargoVentas.Size = New System.Drawing.Size(72, 20)
        Me.cboTotalFacturaCargoVentas.TabIndex = 1
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(264, 29)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl14.TabIndex = 7
        Me.LabelControl14.Text = "Cta. Abono"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(195, 29)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl13.TabIndex = 6
        Me.LabelControl13.Text = "D/H"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(98, 29)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl12.TabIndex = 5
        Me.LabelControl12.Text = "Cta. Cargo"
        '
        'txtTotalFacturaCargoVentas
        '
        Me.txtTotalFacturaCargoVentas.EditValue = ""
        Me.txtTotalFacturaCargoVentas.Location = New System.Drawing.Point(90, 48)
        Me.txtTotalFacturaCargoVentas.Name = "txtTotalFacturaCargoVentas"
        Me.txtTotalFacturaCargoVentas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTotalFacturaCargoVentas.Size = New System.Drawing.Size(74, 20)
        Me.txtTotalFacturaCargoVentas.TabIndex = 0
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(20, 51)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "Total Factura"
        '
        'tpUsuarios
        '
        Me.tpUsuarios.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpUsuarios.Controls.Add(Me.linkAlmacen)
        Me.tpUsuarios.Controls.Add(Me.cboAlmacen)
        Me.tpUsuarios.Controls.Add(Me.Panel1)
        Me.tpUsuarios.Controls.Add(Me.LabelControl8)
        Me.tpUsuarios.Controls.Add(Me.LabelControl7)
        Me.tpUsuarios.Controls.Add(Me.btnQuitarTodosPermisos)
        Me.tpUsuarios.Controls.Add(Me.btnQuitarPermiso)
        Me.tpUsuarios.Controls.Add(Me.btnAsignarPermiso)
        Me.tpUsuarios.Controls.Add(Me.btnAsignarTodosPermisos)
        Me.tpUsuarios.Controls.Add(Me.lbSinAsignar)
        Me.tpUsuarios.Controls.Add(Me.lbAsignados)
        Me.tpUsuarios.Controls.Add(Me.txtConfirmacion)
        Me.tpUsuarios.Controls.Add(Me.LabelControl6)
        Me.tpUsuarios.Controls.Add(Me.txtPassword)
        Me.tpUsuarios.Controls.Add(Me.LabelControl5)
        Me.tpUsuarios.Controls.Add(Me.txtLogin)
        Me.tpUsuarios.Controls.Add(Me.LabelControl4)
        Me.tpUsuarios.Name = "tpUsuarios"
        Me.tpUsuarios.Size = New System.Drawing.Size(692, 598)
        Me.tpUsuarios.Text = "Usuarios"
        '
        'linkAlmacen
        '
        Me.linkAlmacen.EditValue = "Almacén"
        Me.linkAlmacen.Location = New System.Drawing.Point(18, 186)
        Me.linkAlmacen.Name = "linkAlmacen"
        Me.linkAlmacen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkAlmacen.Properties.Appearance.Options.UseBackColor = True
        Me.linkAlmacen.Properties.Appearance.Options.UseTextOptions = True
        Me.linkAlmacen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkAlmacen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkAlmacen.Size = New System.Drawing.Size(65, 18)
        Me.linkAlmacen.TabIndex = 64
        '
        'cboAlmacen
        '
        Me.cboAlmacen.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsUsuarios, "AlmacenID", True))
        Me.cboAlmacen.Location = New System.Drawing.Point(89, 185)
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Almacén", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboAlmacen.Properties.DataSource = Me.bsAlmacenes
        Me.cboAlmacen.Properties.DisplayMember = "Descripcion"
        Me.cboAlmacen.Properties.NullText = ""
        Me.cboAlmacen.Properties.ValueMember = "IDAlmacen"
        Me.cboAlmacen.Size = New System.Drawing.Size(159, 20)
        Me.cboAlmacen.TabIndex = 3
        Me.cboAlmacen.Tag = "EntradaDatos"
        '
        'bsAlmacenes
        '
        Me.bsAlmacenes.DataMember = "Almacenes"
        Me.bsAlmacenes.DataSource = Me.AlmacenesDS1
        '
        'AlmacenesDS1
        '
        Me.AlmacenesDS1.ColumnaAgrupacion = ""
        Me.AlmacenesDS1.ColumnaDevolver = "IDAlmacen"
        Me.AlmacenesDS1.ColumnaOrdenacion = "Descripcion"
        Me.AlmacenesDS1.ColumnasMantenimiento = CType(resources.GetObject("AlmacenesDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.AlmacenesDS1.DataSetName = "AlmacenesDS"
        Me.AlmacenesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AlmacenesDS1.TablaMantenimiento = Me.AlmacenesDS1.Almacenes
        Me.AlmacenesDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pnlNavBar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 573)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(692, 25)
        Me.Panel1.TabIndex = 14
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
        Me.DataNavigator1.DataSource = Me.bsUsuarios
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(470, 61)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl8.TabIndex = 13
        Me.LabelControl8.Text = "Permisos Sin Asignar:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(277, 61)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Permisos Asignados:"
        '
        'btnQuitarTodosPermisos
        '
        Me.btnQuitarTodosPermisos.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnQuitarTodosPermisos.Location = New System.Drawing.Point(433, 319)
        Me.btnQuitarTodosPermisos.Name = "btnQuitarTodosPermisos"
        Me.btnQuitarTodosPermisos.Size = New System.Drawing.Size(31, 23)
        Me.btnQuitarTodosPermisos.TabIndex = 8
        Me.btnQuitarTodosPermisos.Text = ">>"
        '
        'btnQuitarPermiso
        '
        Me.btnQuitarPermiso.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnQuitarPermiso.Location = New System.Drawing.Point(433, 290)
        Me.btnQuitarPermiso.Name = "btnQuitarPermiso"
        Me.btnQuitarPermiso.Size = New System.Drawing.Size(31, 23)
        Me.btnQuitarPermiso.TabIndex = 7
        Me.btnQuitarPermiso.Text = ">"
        '
        'btnAsignarPermiso
        '
        Me.btnAsignarPermiso.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnAsignarPermiso.Location = New System.Drawing.Point(433, 261)
        Me.btnAsignarPermiso.Name = "btnAsignarPermiso"
        Me.btnAsignarPermiso.Size = New System.Drawing.Size(31, 23)
        Me.btnAsignarPermiso.TabIndex = 6
        Me.btnAsignarPermiso.Text = "<"
        '
        'btnAsignarTodosPermisos
        '
        Me.btnAsignarTodosPermisos.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnAsignarTodosPermisos.Location = New System.Drawing.Point(433, 232)
        Me.btnAsignarTodosPermisos.Name = "btnAsignarTodosPermisos"
        Me.btnAsignarTodosPermisos.Size = New System.Drawing.Size(31, 23)
        Me.btnAsignarTodosPermisos.TabIndex = 5
        Me.btnAsignarTodosPermisos.Text = "<<"
        '
        'lbSinAsignar
        '
        Me.lbSinAsignar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbSinAsignar.DataSource = Me.bsPermisosSinAsignar
        Me.lbSinAsignar.DisplayMember = "Descripcion"
        Me.lbSinAsignar.Location = New System.Drawing.Point(470, 80)
        Me.lbSinAsignar.Name = "lbSinAsignar"
        Me.lbSinAsignar.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lbSinAsignar.Size = New System.Drawing.Size(164, 469)
        Me.lbSinAsignar.TabIndex = 9
        Me.lbSinAsignar.ValueMember = "IDPermiso"
        '
        'lbAsignados
        '
        Me.lbAsignados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbAsignados.DataSource = Me.bsPermisosAsignados
        Me.lbAsignados.DisplayMember = "Descripcion"
        Me.lbAsignados.Location = New System.Drawing.Point(277, 80)
        Me.lbAsignados.Name = "lbAsignados"
        Me.lbAsignados.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lbAsignados.Size = New System.Drawing.Size(150, 469)
        Me.lbAsignados.TabIndex = 4
        Me.lbAsignados.ValueMember = "IDPermiso"
        '
        'txtConfirmacion
        '
        Me.txtConfirmacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsUsuarios, "TempConfirmacion", True))
        Me.txtConfirmacion.Location = New System.Drawing.Point(89, 129)
        Me.txtConfirmacion.Name = "txtConfirmacion"
        Me.txtConfirmacion.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfirmacion.Size = New System.Drawing.Size(159, 20)
        Me.txtConfirmacion.TabIndex = 2
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(21, 132)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl6.TabIndex = 4
        Me.LabelControl6.Text = "Confirmación"
        '
        'txtPassword
        '
        Me.txtPassword.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsUsuarios, "TempPassword", True))
        Me.txtPassword.Location = New System.Drawing.Point(89, 103)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(159, 20)
        Me.txtPassword.TabIndex = 1
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(37, 106)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl5.TabIndex = 2
        Me.LabelControl5.Text = "Password"
        '
        'txtLogin
        '
        Me.txtLogin.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsUsuarios, "Login", True))
        Me.txtLogin.Location = New System.Drawing.Point(89, 77)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(159, 20)
        Me.txtLogin.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(58, 80)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Login"
        '
        'tpGeneral
        '
        Me.tpGeneral.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpGeneral.Controls.Add(Me.GroupBox7)
        Me.tpGeneral.Controls.Add(Me.GroupBox3)
        Me.tpGeneral.Controls.Add(Me.txtUbicacion4)
        Me.tpGeneral.Controls.Add(Me.LabelControl21)
        Me.tpGeneral.Controls.Add(Me.txtUbicacion3)
        Me.tpGeneral.Controls.Add(Me.LabelControl22)
        Me.tpGeneral.Controls.Add(Me.txtUbicacion2)
        Me.tpGeneral.Controls.Add(Me.LabelControl20)
        Me.tpGeneral.Controls.Add(Me.txtUbicacion1)
        Me.tpGeneral.Controls.Add(Me.LabelControl19)
        Me.tpGeneral.Controls.Add(Me.xtcGeneral)
        Me.tpGeneral.Controls.Add(Me.chkMostrarInicio)
        Me.tpGeneral.Controls.Add(Me.txtMargenInformes)
        Me.tpGeneral.Controls.Add(Me.LabelControl10)
        Me.tpGeneral.Controls.Add(Me.cboApariencia)
        Me.tpGeneral.Controls.Add(Me.LabelControl3)
        Me.tpGeneral.Controls.Add(Me.chkMantenimientoComplejo)
        Me.tpGeneral.Name = "tpGeneral"
        Me.tpGeneral.Size = New System.Drawing.Size(692, 598)
        Me.tpGeneral.Text = "General"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtMaxTaxonomias)
        Me.GroupBox7.Controls.Add(Me.LabelControl84)
        Me.GroupBox7.Controls.Add(Me.chkTaxonomia)
        Me.GroupBox7.Location = New System.Drawing.Point(129, 191)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(551, 53)
        Me.GroupBox7.TabIndex = 25
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Taxonomía"
        '
        'txtMaxTaxonomias
        '
        Me.txtMaxTaxonomias.Location = New System.Drawing.Point(369, 20)
        Me.txtMaxTaxonomias.Name = "txtMaxTaxonomias"
        Me.txtMaxTaxonomias.Size = New System.Drawing.Size(45, 20)
        Me.txtMaxTaxonomias.TabIndex = 37
        Me.txtMaxTaxonomias.ToolTipController = Me.ToolTipController1
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AllowHtmlText = True
        Me.ToolTipController1.AutoPopDelay = 50000
        Me.ToolTipController1.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'LabelControl84
        '
        Me.LabelControl84.Location = New System.Drawing.Point(219, 23)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(144, 13)
        Me.LabelControl84.TabIndex = 38
        Me.LabelControl84.Text = "Límite de Categorías Anidadas"
        '
        'chkTaxonomia
        '
        Me.chkTaxonomia.Location = New System.Drawing.Point(6, 20)
        Me.chkTaxonomia.Name = "chkTaxonomia"
        Me.chkTaxonomia.Properties.Caption = "Mostrar Entrada por Taxonomía"
        Me.chkTaxonomia.Size = New System.Drawing.Size(191, 19)
        Me.chkTaxonomia.TabIndex = 24
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelControl47)
        Me.GroupBox3.Controls.Add(Me.chkMatricialAV)
        Me.GroupBox3.Controls.Add(Me.cboImpresoras)
        Me.GroupBox3.Controls.Add(Me.chkMatricialFV)
        Me.GroupBox3.Location = New System.Drawing.Point(129, 117)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(551, 68)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Impresora Matricial para"
        '
        'LabelControl47
        '
        Me.LabelControl47.Location = New System.Drawing.Point(206, 34)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl47.TabIndex = 23
        Me.LabelControl47.Text = "Impresora"
        '
        'chkMatricialAV
        '
        Me.chkMatricialAV.Location = New System.Drawing.Point(6, 20)
        Me.chkMatricialAV.Name = "chkMatricialAV"
        Me.chkMatricialAV.Properties.Caption = "Albaranes de Venta"
        Me.chkMatricialAV.Size = New System.Drawing.Size(148, 19)
        Me.chkMatricialAV.TabIndex = 0
        '
        'cboImpresoras
        '
        Me.cboImpresoras.Location = New System.Drawing.Point(261, 31)
        Me.cboImpresoras.Name = "cboImpresoras"
        Me.cboImpresoras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboImpresoras.Size = New System.Drawing.Size(221, 20)
        Me.cboImpresoras.TabIndex = 2
        Me.cboImpresoras.Tag = "EntradaDatos"
        '
        'chkMatricialFV
        '
        Me.chkMatricialFV.Location = New System.Drawing.Point(6, 45)
        Me.chkMatricialFV.Name = "chkMatricialFV"
        Me.chkMatricialFV.Properties.Caption = "Facturas de Venta"
        Me.chkMatricialFV.Size = New System.Drawing.Size(176, 19)
        Me.chkMatricialFV.TabIndex = 1
        '
        'txtUbicacion4
        '
        Me.txtUbicacion4.Location = New System.Drawing.Point(498, 92)
    End Sub

End Class
