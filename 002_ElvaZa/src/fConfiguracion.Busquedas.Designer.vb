Partial Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentBusquedas()

        Me.ColumnasMantenimientoDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.gvArticulos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempCaption, Me.GridColumn3})
        Me.gvArticulos.GridControl = Me.dgArticulos
        Me.gvArticulos.Name = "gvArticulos"
        Me.gvArticulos.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvArticulos.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvArticulos.OptionsView.ShowGroupPanel = False
        '
        'colTempCaption
        '
        Me.colTempCaption.Caption = "Campo"
        Me.colTempCaption.FieldName = "TempCaption"
        Me.colTempCaption.Name = "colTempCaption"
        Me.colTempCaption.OptionsColumn.AllowEdit = False
        Me.colTempCaption.Visible = True
        Me.colTempCaption.VisibleIndex = 0
        Me.colTempCaption.Width = 109
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = " "
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemComboBox1
        Me.GridColumn3.FieldName = "Orden"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 45
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"", "ASC", "DESC"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.dgArticulos
        Me.GridView2.Name = "GridView2"
        '
        'btnArticulosAñadir
        '
        Me.btnArticulosAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnArticulosAñadir.Location = New System.Drawing.Point(3, 360)
        Me.btnArticulosAñadir.Name = "btnArticulosAñadir"
        Me.btnArticulosAñadir.Size = New System.Drawing.Size(75, 23)
        Me.btnArticulosAñadir.TabIndex = 3
        Me.btnArticulosAñadir.Text = "Añadir"
        '
        'btnArticulosEliminar
        '
        Me.btnArticulosEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnArticulosEliminar.Location = New System.Drawing.Point(110, 360)
        Me.btnArticulosEliminar.Name = "btnArticulosEliminar"
        Me.btnArticulosEliminar.Size = New System.Drawing.Size(75, 23)
        Me.btnArticulosEliminar.TabIndex = 4
        Me.btnArticulosEliminar.Text = "Eliminar"
        '
        'btnArticulosUp
        '
        Me.btnArticulosUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnArticulosUp.Image = My.Resources.Resources.Collapse_Vertical_1
        Me.btnArticulosUp.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnArticulosUp.Location = New System.Drawing.Point(191, 22)
        Me.btnArticulosUp.Name = "btnArticulosUp"
        Me.btnArticulosUp.Size = New System.Drawing.Size(23, 81)
        Me.btnArticulosUp.TabIndex = 1
        Me.btnArticulosUp.Text = "SimpleButton5"
        '
        'btnArticulosDown
        '
        Me.btnArticulosDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnArticulosDown.Image = My.Resources.Resources.Collapse_Vertical_2
        Me.btnArticulosDown.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnArticulosDown.Location = New System.Drawing.Point(191, 273)
        Me.btnArticulosDown.Name = "btnArticulosDown"
        Me.btnArticulosDown.Size = New System.Drawing.Size(23, 81)
        Me.btnArticulosDown.TabIndex = 2
        Me.btnArticulosDown.Text = "SimpleButton6"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LabelControl80)
        Me.Panel3.Controls.Add(Me.btnClientesAñadir)
        Me.Panel3.Controls.Add(Me.dgClientes)
        Me.Panel3.Controls.Add(Me.btnClientesEliminar)
        Me.Panel3.Controls.Add(Me.btnClientesUp)
        Me.Panel3.Controls.Add(Me.btnClientesDown)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(231, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(222, 386)
        Me.Panel3.TabIndex = 1
        '
        'LabelControl80
        '
        Me.LabelControl80.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl80.TabIndex = 4
        Me.LabelControl80.Text = "Clientes"
        '
        'btnClientesAñadir
        '
        Me.btnClientesAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClientesAñadir.Location = New System.Drawing.Point(3, 360)
        Me.btnClientesAñadir.Name = "btnClientesAñadir"
        Me.btnClientesAñadir.Size = New System.Drawing.Size(75, 23)
        Me.btnClientesAñadir.TabIndex = 3
        Me.btnClientesAñadir.Text = "Añadir"
        '
        'dgClientes
        '
        Me.dgClientes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClientes.DataSource = Me.bsColumnasClientes
        Me.dgClientes.Location = New System.Drawing.Point(3, 22)
        Me.dgClientes.MainView = Me.gvClientes
        Me.dgClientes.Name = "dgClientes"
        Me.dgClientes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox2})
        Me.dgClientes.Size = New System.Drawing.Size(182, 332)
        Me.dgClientes.TabIndex = 0
        Me.dgClientes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvClientes, Me.GridView3})
        '
        'bsColumnasClientes
        '
        Me.bsColumnasClientes.DataMember = "Columnas_Mantenimiento"
        Me.bsColumnasClientes.DataSource = Me.ColumnasMantenimientoDS1
        Me.bsColumnasClientes.Filter = "TipoParametrizableID=2"
        '
        'gvClientes
        '
        Me.gvClientes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.gvClientes.GridControl = Me.dgClientes
        Me.gvClientes.Name = "gvClientes"
        Me.gvClientes.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvClientes.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvClientes.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Campo"
        Me.GridColumn1.FieldName = "TempCaption"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 109
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = " "
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemComboBox2
        Me.GridColumn2.FieldName = "Orden"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 45
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {"", "ASC", "DESC"})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        Me.RepositoryItemComboBox2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.dgClientes
        Me.GridView3.Name = "GridView3"
        '
        'btnClientesEliminar
        '
        Me.btnClientesEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClientesEliminar.Location = New System.Drawing.Point(110, 360)
        Me.btnClientesEliminar.Name = "btnClientesEliminar"
        Me.btnClientesEliminar.Size = New System.Drawing.Size(75, 23)
        Me.btnClientesEliminar.TabIndex = 4
        Me.btnClientesEliminar.Text = "Eliminar"
        '
        'btnClientesUp
        '
        Me.btnClientesUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClientesUp.Image = My.Resources.Resources.Collapse_Vertical_1
        Me.btnClientesUp.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClientesUp.Location = New System.Drawing.Point(191, 22)
        Me.btnClientesUp.Name = "btnClientesUp"
        Me.btnClientesUp.Size = New System.Drawing.Size(23, 81)
        Me.btnClientesUp.TabIndex = 1
        Me.btnClientesUp.Text = "SimpleButton8"
        '
        'btnClientesDown
        '
        Me.btnClientesDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClientesDown.Image = My.Resources.Resources.Collapse_Vertical_2
        Me.btnClientesDown.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClientesDown.Location = New System.Drawing.Point(191, 273)
        Me.btnClientesDown.Name = "btnClientesDown"
        Me.btnClientesDown.Size = New System.Drawing.Size(23, 81)
        Me.btnClientesDown.TabIndex = 2
        Me.btnClientesDown.Text = "SimpleButton7"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.LabelControl81)
        Me.Panel4.Controls.Add(Me.dgProveedores)
        Me.Panel4.Controls.Add(Me.btnProveedoresAñadir)
        Me.Panel4.Controls.Add(Me.btnProveedoresDown)
        Me.Panel4.Controls.Add(Me.btnProveedoresEliminar)
        Me.Panel4.Controls.Add(Me.btnProveedoresUp)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(459, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(224, 386)
        Me.Panel4.TabIndex = 2
        '
        'LabelControl81
        '
        Me.LabelControl81.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl81.TabIndex = 8
        Me.LabelControl81.Text = "Proveedores"
        '
        'dgProveedores
        '
        Me.dgProveedores.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProveedores.DataSource = Me.bsColumnasProveedores
        Me.dgProveedores.Location = New System.Drawing.Point(3, 22)
        Me.dgProveedores.MainView = Me.gvProveedores
        Me.dgProveedores.Name = "dgProveedores"
        Me.dgProveedores.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox3})
        Me.dgProveedores.Size = New System.Drawing.Size(183, 332)
        Me.dgProveedores.TabIndex = 0
        Me.dgProveedores.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProveedores, Me.GridView5})
        '
        'bsColumnasProveedores
        '
        Me.bsColumnasProveedores.DataMember = "Columnas_Mantenimiento"
        Me.bsColumnasProveedores.DataSource = Me.ColumnasMantenimientoDS1
        Me.bsColumnasProveedores.Filter = "TipoParametrizableID=3"
        '
        'gvProveedores
        '
        Me.gvProveedores.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5})
        Me.gvProveedores.GridControl = Me.dgProveedores
        Me.gvProveedores.Name = "gvProveedores"
        Me.gvProveedores.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvProveedores.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvProveedores.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Campo"
        Me.GridColumn4.FieldName = "TempCaption"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 109
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = " "
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemComboBox3
        Me.GridColumn5.FieldName = "Orden"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 45
        '
        'RepositoryItemComboBox3
        '
        Me.RepositoryItemComboBox3.AutoHeight = False
        Me.RepositoryItemComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox3.Items.AddRange(New Object() {"", "ASC", "DESC"})
        Me.RepositoryItemComboBox3.Name = "RepositoryItemComboBox3"
        Me.RepositoryItemComboBox3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.dgProveedores
        Me.GridView5.Name = "GridView5"
        '
        'btnProveedoresAñadir
        '
        Me.btnProveedoresAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProveedoresAñadir.Location = New System.Drawing.Point(3, 360)
        Me.btnProveedoresAñadir.Name = "btnProveedoresAñadir"
        Me.btnProveedoresAñadir.Size = New System.Drawing.Size(75, 23)
        Me.btnProveedoresAñadir.TabIndex = 3
        Me.btnProveedoresAñadir.Text = "Añadir"
        '
        'btnProveedoresDown
        '
        Me.btnProveedoresDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProveedoresDown.Image = My.Resources.Resources.Collapse_Vertical_2
        Me.btnProveedoresDown.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnProveedoresDown.Location = New System.Drawing.Point(192, 273)
        Me.btnProveedoresDown.Name = "btnProveedoresDown"
        Me.btnProveedoresDown.Size = New System.Drawing.Size(23, 81)
        Me.btnProveedoresDown.TabIndex = 2
        Me.btnProveedoresDown.Text = "SimpleButton9"
        '
        'btnProveedoresEliminar
        '
        Me.btnProveedoresEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProveedoresEliminar.Location = New System.Drawing.Point(111, 360)
        Me.btnProveedoresEliminar.Name = "btnProveedoresEliminar"
        Me.btnProveedoresEliminar.Size = New System.Drawing.Size(75, 23)
        Me.btnProveedoresEliminar.TabIndex = 4
        Me.btnProveedoresEliminar.Text = "Eliminar"
        '
        'btnProveedoresUp
        '
        Me.btnProveedoresUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProveedoresUp.Image = My.Resources.Resources.Collapse_Vertical_1
        Me.btnProveedoresUp.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnProveedoresUp.Location = New System.Drawing.Point(192, 22)
        Me.btnProveedoresUp.Name = "btnProveedoresUp"
        Me.btnProveedoresUp.Size = New System.Drawing.Size(23, 81)
        Me.btnProveedoresUp.TabIndex = 1
        Me.btnProveedoresUp.Text = "SimpleButton10"
        '
        'ParametrizablesDS1
        '
        Me.ParametrizablesDS1.DataSetName = "ParametrizablesDS"
        Me.ParametrizablesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fConfiguracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.xtcConfiguracion)
        Me.Controls.Add(Me.gcMenu)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fConfiguracion"
        Me.ShowInTaskbar = False
        Me.Text = "fConfiguracion"
        CType(Me.bsSugerenciaCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SugerenciaCodigosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.gcMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcMenu.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.rgMenu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSugerenciaMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SugerenciaMovimientosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPermisosSinAsignar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PermisosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPermisosAsignados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpContabilidad.ResumeLayout(False)
        Me.tpContabilidad.PerformLayout()
        CType(Me.txtDigitosContabilidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.cboPortesAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortesAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPortesCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortesCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboREquivalenciaAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtREquivalenciaAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboREquivalenciaCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtREquivalenciaCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIVASoportadoAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIVASoportadoAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIVASoportadoCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIVASoportadoCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRetencionCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRetencionCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRFinancieroAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFinancieroAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRFinancieroCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFinancieroCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDtoPPagoAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDtoPPagoAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDtoPPagoCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDtoPPagoCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTotalFacturaAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFacturaAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTotalFacturaCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFacturaCargoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cboPortesAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortesAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPortesCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortesCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboREquivalenciaAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtREquivalenciaAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboREquivalenciaCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtREquivalenciaCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIVARepercutidoAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIVARepercutidoAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIVARepercutidoCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIVARepercutidoCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGastoBancarioCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGastoBancarioCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRFinancieroAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFinancieroAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRFinancieroCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFinancieroCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDtoPPagoAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDtoPPagoAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDtoPPagoCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDtoPPagoCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTotalFacturaAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFacturaAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTotalFacturaCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFacturaCargoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpUsuarios.ResumeLayout(False)
        Me.tpUsuarios.PerformLayout()
        CType(Me.linkAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlmacenes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlmacenesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.lbSinAsignar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbAsignados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConfirmacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGeneral.ResumeLayout(False)
        Me.tpGeneral.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.txtMaxTaxonomias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTaxonomia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.chkMatricialAV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboImpresoras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMatricialFV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacion4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacion3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtcGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcGeneral.ResumeLayout(False)
        Me.tpEmail.ResumeLayout(False)
        Me.tpEmail.PerformLayout()
        CType(Me.chkSSL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuerto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuerpo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServidorEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsunto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuarioEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPasswordEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpBD.ResumeLayout(False)
        Me.tpBD.PerformLayout()
        CType(Me.chkLoteObligatorioMontaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFacilitarNavegacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrecioUltimaCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFPTPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFPTPV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoTPVDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumDigitosDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumMesesLimite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAgruparEfectos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormaPagoPredeterProveed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFPProveed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoDSProveed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormaPagoPredeterClientes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFPClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoDSClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPermitirStockNegativo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIVAPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSugerenciaMovimientos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSugerenciaCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDecimales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMostrarInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMargenInformes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboApariencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMantenimientoComplejo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBancos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtcConfiguracion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcConfiguracion.ResumeLayout(False)
        Me.tpParametrizables.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.xtpMaestros.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.chkArticulo10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulo9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulo8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulo7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulo6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulo5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.chkProveedor10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedor9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedor8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedor7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedor6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedor5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedor4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedor3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedor2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedor1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.chkClientes10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpVentas.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.chkPedido10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedido9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedido8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedido7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedido6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedido5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedido4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedido3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedido2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedido1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.chkFV10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFV9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFV8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFV7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFV6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFV5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFV4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFV3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.chkAV10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAV9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAV8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAV7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAV6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAV5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAV4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAV3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpCompras.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.chkOC10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOC9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOC8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOC7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.chkFC10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFC9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFC8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFC7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.chkAC10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAC9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAC8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAC7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpOtros.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.chkMontaje10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMontaje9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMontaje8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMontaje7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMontaje6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMontaje5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMontaje4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMontaje3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMontaje2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMontaje1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontaje1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpBusquedas.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsColumnasArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColumnasMantenimientoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsColumnasClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.dgProveedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsColumnasProveedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProveedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametrizablesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource takes a Sort only once it and its DataSet are initialised (EndInit).
        Comun.OrdenaAlIniciar(Me.bsPermisosSinAsignar, "Descripcion ASC")
        Comun.OrdenaAlIniciar(Me.bsPermisosAsignados, "Descripcion ASC")
        Comun.OrdenaAlIniciar(Me.bsColumnasArticulos, "Num ASC")
        Comun.OrdenaAlIniciar(Me.bsColumnasClientes, "Num ASC")
        Comun.OrdenaAlIniciar(Me.bsColumnasProveedores, "Num ASC")
        Me.ResumeLayout(False)

    End Sub
End Class
