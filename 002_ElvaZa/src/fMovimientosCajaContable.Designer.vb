<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMovimientosCajaContable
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

    'NOTA: el Diseñador de Windows Form necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMovimientosCajaContable))
        Me.txtIDMovimientosCajaContable = New DevExpress.XtraEditors.TextEdit
        Me.bsMovimientosCaja = New System.Windows.Forms.BindingSource(Me.components)
        Me.MovimientosCajaContablesDS1 = New EnlaceDatos.MovimientosCajaContablesDS
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.dtFecha = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.cboBancos = New DevExpress.XtraEditors.LookUpEdit
        Me.bsBancos = New System.Windows.Forms.BindingSource(Me.components)
        Me.BancosDS1 = New EnlaceDatos.BancosDS
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtConcepto = New DevExpress.XtraEditors.MemoEdit
        Me.rbEntradaSalida = New DevExpress.XtraEditors.RadioGroup
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.linkIDMovimiento = New DevExpress.XtraEditors.HyperLinkEdit
        Me.btnListado = New DevExpress.XtraEditors.SimpleButton
        CType(Me.txtIDMovimientosCajaContable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMovimientosCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MovimientosCajaContablesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBancos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBancos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConcepto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbEntradaSalida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.linkIDMovimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtIDMovimientosCajaContable
        '
        Me.txtIDMovimientosCajaContable.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMovimientosCaja, "IDMovimientoCajaContable", True))
        Me.txtIDMovimientosCajaContable.Location = New System.Drawing.Point(64, 12)
        Me.txtIDMovimientosCajaContable.Name = "txtIDMovimientosCajaContable"
        Me.txtIDMovimientosCajaContable.Properties.ReadOnly = True
        Me.txtIDMovimientosCajaContable.Size = New System.Drawing.Size(55, 20)
        Me.txtIDMovimientosCajaContable.TabIndex = 1
        '
        'bsMovimientosCaja
        '
        Me.bsMovimientosCaja.DataMember = "Movimientos_CajaContable"
        Me.bsMovimientosCaja.DataSource = Me.MovimientosCajaContablesDS1
        '
        'MovimientosCajaContablesDS1
        '
        Me.MovimientosCajaContablesDS1.CampoCabecera = "IDMovimientoCajaContable"
        Me.MovimientosCajaContablesDS1.ColumnaAgrupacion = ""
        Me.MovimientosCajaContablesDS1.ColumnaDevolver = "IDMovimientoCajaContable"
        Me.MovimientosCajaContablesDS1.ColumnaOrdenacion = "IDMovimientoCajaContable"
        Me.MovimientosCajaContablesDS1.ColumnasMantenimiento = CType(resources.GetObject("MovimientosCajaContablesDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.MovimientosCajaContablesDS1.DataSetName = "MovimientosCajaContablesDS"
        Me.MovimientosCajaContablesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.MovimientosCajaContablesDS1.TablaMantenimiento = Me.MovimientosCajaContablesDS1.Movimientos_CajaContable
        Me.MovimientosCajaContablesDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(132, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Fecha"
        '
        'dtFecha
        '
        Me.dtFecha.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMovimientosCaja, "Fecha", True))
        Me.dtFecha.EditValue = Nothing
        Me.dtFecha.Location = New System.Drawing.Point(167, 12)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFecha.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtFecha.Size = New System.Drawing.Size(100, 20)
        Me.dtFecha.TabIndex = 0
        Me.dtFecha.Tag = "EntradaDatos"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(29, 43)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Banco"
        '
        'cboBancos
        '
        Me.cboBancos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMovimientosCaja, "BancoID", True))
        Me.cboBancos.Location = New System.Drawing.Point(64, 40)
        Me.cboBancos.Name = "cboBancos"
        Me.cboBancos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBancos.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nombre", "Banco", 39, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboBancos.Properties.DataSource = Me.bsBancos
        Me.cboBancos.Properties.DisplayMember = "Nombre"
        Me.cboBancos.Properties.NullText = ""
        Me.cboBancos.Properties.ValueMember = "IDBanco"
        Me.cboBancos.Size = New System.Drawing.Size(203, 20)
        Me.cboBancos.TabIndex = 1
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
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 126)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Concepto"
        '
        'txtConcepto
        '
        Me.txtConcepto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMovimientosCaja, "Concepto", True))
        Me.txtConcepto.Location = New System.Drawing.Point(64, 126)
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.Size = New System.Drawing.Size(388, 98)
        Me.txtConcepto.TabIndex = 5
        Me.txtConcepto.Tag = "EntradaDatos"
        '
        'rbEntradaSalida
        '
        Me.rbEntradaSalida.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMovimientosCaja, "TempEntradaSalida", True))
        Me.rbEntradaSalida.Location = New System.Drawing.Point(64, 66)
        Me.rbEntradaSalida.Name = "rbEntradaSalida"
        Me.rbEntradaSalida.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rbEntradaSalida.Properties.Appearance.Options.UseBackColor = True
        Me.rbEntradaSalida.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rbEntradaSalida.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Entrada"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Salida")})
        Me.rbEntradaSalida.Size = New System.Drawing.Size(203, 28)
        Me.rbEntradaSalida.TabIndex = 2
        Me.rbEntradaSalida.Tag = "EntradaDatos"
        '
        'txtImporte
        '
        Me.txtImporte.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMovimientosCaja, "TempImporte", True))
        Me.txtImporte.Location = New System.Drawing.Point(64, 100)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Size = New System.Drawing.Size(203, 20)
        Me.txtImporte.TabIndex = 3
        Me.txtImporte.Tag = "EntradaDatos"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(20, 103)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "Importe"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Controls.Add(Me.pnlNavBar)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 238)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(464, 25)
        Me.pnlNavegacion.TabIndex = 11
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal})
        Me.ToolStrip1.Location = New System.Drawing.Point(290, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(174, 25)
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
        Me.DataNavigator1.DataSource = Me.bsMovimientosCaja
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'linkIDMovimiento
        '
        Me.linkIDMovimiento.EditValue = "Nº Mov"
        Me.linkIDMovimiento.Location = New System.Drawing.Point(11, 13)
        Me.linkIDMovimiento.Name = "linkIDMovimiento"
        Me.linkIDMovimiento.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkIDMovimiento.Properties.Appearance.Options.UseBackColor = True
        Me.linkIDMovimiento.Properties.Appearance.Options.UseTextOptions = True
        Me.linkIDMovimiento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkIDMovimiento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkIDMovimiento.Size = New System.Drawing.Size(47, 18)
        Me.linkIDMovimiento.TabIndex = 4
        '
        'btnListado
        '
        Me.btnListado.Location = New System.Drawing.Point(367, 97)
        Me.btnListado.Name = "btnListado"
        Me.btnListado.Size = New System.Drawing.Size(85, 23)
        Me.btnListado.TabIndex = 4
        Me.btnListado.Text = "Listado"
        '
        'fMovimientosCajaContable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 263)
        Me.Controls.Add(Me.btnListado)
        Me.Controls.Add(Me.linkIDMovimiento)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.rbEntradaSalida)
        Me.Controls.Add(Me.txtConcepto)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboBancos)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.dtFecha)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtIDMovimientosCajaContable)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fMovimientosCajaContable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimientos Caja"
        CType(Me.txtIDMovimientosCajaContable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMovimientosCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MovimientosCajaContablesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBancos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBancos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConcepto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbEntradaSalida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.linkIDMovimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtIDMovimientosCajaContable As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboBancos As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtConcepto As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents rbEntradaSalida As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BancosDS1 As EnlaceDatos.BancosDS
    Friend WithEvents bsBancos As System.Windows.Forms.BindingSource
    Friend WithEvents MovimientosCajaContablesDS1 As EnlaceDatos.MovimientosCajaContablesDS
    Friend WithEvents bsMovimientosCaja As System.Windows.Forms.BindingSource
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents linkIDMovimiento As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents btnListado As DevExpress.XtraEditors.SimpleButton
End Class
