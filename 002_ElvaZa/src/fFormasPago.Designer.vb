<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fFormasPago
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
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsFormasPago = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoDS1 = New EnlaceDatos.FormasPagoDS
        Me.bsFormasEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasEfectosDS1 = New EnlaceDatos.FormasEfectosDS
        Me.dgFormasPago = New DevExpress.XtraGrid.GridControl
        Me.gvFormasPago = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colIDFormaPago = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTipoEfectoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cboTipoEfecto = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.bsTiposEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.TiposEfectosDS1 = New EnlaceDatos.TiposEfectosDS
        Me.colFormaEfectoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cboFormaEfecto = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colNumeroEfectos = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDiasEntreVto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDiasPrimerVto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACartera = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPorcentaje1Vto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVariacionFinancieraID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cboVariacionFinanciera = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.bsVariacionesFinancieras = New System.Windows.Forms.BindingSource(Me.components)
        Me.VariacionesFinancierasDS1 = New EnlaceDatos.VariacionesFinancierasDS
        Me.colImporteVariacionF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPorcVariacionF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rbPorcVariacionF = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFormasPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFormasPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoEfecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTiposEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiposEfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormaEfecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVariacionFinanciera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVariacionesFinancieras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VariacionesFinancierasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbPorcVariacionF, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnlNavegacion.TabIndex = 3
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
        Me.DataNavigator1.DataSource = Me.bsFormasPago
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsFormasPago
        '
        Me.bsFormasPago.DataMember = "Formas_Pago"
        Me.bsFormasPago.DataSource = Me.FormasPagoDS1
        '
        'FormasPagoDS1
        '
        Me.FormasPagoDS1.CampoCabecera = Nothing
        Me.FormasPagoDS1.DataSetName = "FormasPagoDS"
        Me.FormasPagoDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsFormasEfectos
        '
        Me.bsFormasEfectos.DataMember = "Formas_Efectos"
        Me.bsFormasEfectos.DataSource = Me.FormasEfectosDS1
        '
        'FormasEfectosDS1
        '
        Me.FormasEfectosDS1.DataSetName = "FormasEfectosDS"
        Me.FormasEfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dgFormasPago
        '
        Me.dgFormasPago.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgFormasPago.DataSource = Me.bsFormasPago
        Me.dgFormasPago.Location = New System.Drawing.Point(12, 12)
        Me.dgFormasPago.MainView = Me.gvFormasPago
        Me.dgFormasPago.Name = "dgFormasPago"
        Me.dgFormasPago.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboTipoEfecto, Me.cboFormaEfecto, Me.rbPorcVariacionF, Me.cboVariacionFinanciera})
        Me.dgFormasPago.Size = New System.Drawing.Size(844, 611)
        Me.dgFormasPago.TabIndex = 4
        Me.dgFormasPago.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFormasPago})
        '
        'gvFormasPago
        '
        Me.gvFormasPago.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDFormaPago, Me.colDescripcion, Me.colTipoEfectoID, Me.colFormaEfectoID, Me.colNumeroEfectos, Me.colDiasEntreVto, Me.colDiasPrimerVto, Me.colACartera, Me.colPorcentaje1Vto, Me.colVariacionFinancieraID, Me.colImporteVariacionF, Me.colPorcVariacionF})
        Me.gvFormasPago.GridControl = Me.dgFormasPago
        Me.gvFormasPago.Name = "gvFormasPago"
        Me.gvFormasPago.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvFormasPago.OptionsMenu.EnableColumnMenu = False
        Me.gvFormasPago.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvFormasPago.OptionsView.ShowGroupPanel = False
        Me.gvFormasPago.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDescripcion, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTipoEfectoID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colIDFormaPago
        '
        Me.colIDFormaPago.Caption = "IDFormaPago"
        Me.colIDFormaPago.FieldName = "IDFormaPago"
        Me.colIDFormaPago.Name = "colIDFormaPago"
        Me.colIDFormaPago.OptionsColumn.ReadOnly = True
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripción"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 0
        Me.colDescripcion.Width = 146
        '
        'colTipoEfectoID
        '
        Me.colTipoEfectoID.Caption = "Tipo"
        Me.colTipoEfectoID.ColumnEdit = Me.cboTipoEfecto
        Me.colTipoEfectoID.FieldName = "TipoEfectoID"
        Me.colTipoEfectoID.Name = "colTipoEfectoID"
        Me.colTipoEfectoID.OptionsColumn.FixedWidth = True
        Me.colTipoEfectoID.Visible = True
        Me.colTipoEfectoID.VisibleIndex = 1
        Me.colTipoEfectoID.Width = 56
        '
        'cboTipoEfecto
        '
        Me.cboTipoEfecto.AutoHeight = False
        Me.cboTipoEfecto.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipoEfecto.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Cobro / Pago", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTipoEfecto.DataSource = Me.bsTiposEfectos
        Me.cboTipoEfecto.DisplayMember = "Descripcion"
        Me.cboTipoEfecto.Name = "cboTipoEfecto"
        Me.cboTipoEfecto.NullText = ""
        Me.cboTipoEfecto.ValueMember = "IDTipoEfecto"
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
        'colFormaEfectoID
        '
        Me.colFormaEfectoID.Caption = "Forma"
        Me.colFormaEfectoID.ColumnEdit = Me.cboFormaEfecto
        Me.colFormaEfectoID.FieldName = "FormaEfectoID"
        Me.colFormaEfectoID.Name = "colFormaEfectoID"
        Me.colFormaEfectoID.OptionsColumn.FixedWidth = True
        Me.colFormaEfectoID.Visible = True
        Me.colFormaEfectoID.VisibleIndex = 2
        Me.colFormaEfectoID.Width = 63
        '
        'cboFormaEfecto
        '
        Me.cboFormaEfecto.AutoHeight = False
        Me.cboFormaEfecto.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormaEfecto.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma del Efecto", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormaEfecto.DataSource = Me.bsFormasEfectos
        Me.cboFormaEfecto.DisplayMember = "Descripcion"
        Me.cboFormaEfecto.Name = "cboFormaEfecto"
        Me.cboFormaEfecto.NullText = ""
        Me.cboFormaEfecto.ValueMember = "IDFormaEfecto"
        '
        'colNumeroEfectos
        '
        Me.colNumeroEfectos.Caption = "Nº Efectos"
        Me.colNumeroEfectos.FieldName = "NumeroEfectos"
        Me.colNumeroEfectos.Name = "colNumeroEfectos"
        Me.colNumeroEfectos.OptionsColumn.FixedWidth = True
        Me.colNumeroEfectos.Visible = True
        Me.colNumeroEfectos.VisibleIndex = 3
        Me.colNumeroEfectos.Width = 72
        '
        'colDiasEntreVto
        '
        Me.colDiasEntreVto.Caption = "Dias Entre Vto."
        Me.colDiasEntreVto.FieldName = "DiasEntreVto"
        Me.colDiasEntreVto.Name = "colDiasEntreVto"
        Me.colDiasEntreVto.OptionsColumn.FixedWidth = True
        Me.colDiasEntreVto.Visible = True
        Me.colDiasEntreVto.VisibleIndex = 4
        Me.colDiasEntreVto.Width = 93
        '
        'colDiasPrimerVto
        '
        Me.colDiasPrimerVto.Caption = "Dias Primer Vto."
        Me.colDiasPrimerVto.FieldName = "DiasPrimerVto"
        Me.colDiasPrimerVto.Name = "colDiasPrimerVto"
        Me.colDiasPrimerVto.OptionsColumn.FixedWidth = True
        Me.colDiasPrimerVto.Visible = True
        Me.colDiasPrimerVto.VisibleIndex = 5
        Me.colDiasPrimerVto.Width = 96
        '
        'colACartera
        '
        Me.colACartera.Caption = "A Cartera"
        Me.colACartera.FieldName = "ACartera"
        Me.colACartera.Name = "colACartera"
        Me.colACartera.OptionsColumn.FixedWidth = True
        Me.colACartera.Visible = True
        Me.colACartera.VisibleIndex = 6
        Me.colACartera.Width = 77
        '
        'colPorcentaje1Vto
        '
        Me.colPorcentaje1Vto.Caption = "% 1º Vto."
        Me.colPorcentaje1Vto.FieldName = "Porcentaje1Vto"
        Me.colPorcentaje1Vto.Name = "colPorcentaje1Vto"
        Me.colPorcentaje1Vto.OptionsColumn.FixedWidth = True
        Me.colPorcentaje1Vto.Visible = True
        Me.colPorcentaje1Vto.VisibleIndex = 7
        Me.colPorcentaje1Vto.Width = 68
        '
        'colVariacionFinancieraID
        '
        Me.colVariacionFinancieraID.Caption = "Tipo Variación"
        Me.colVariacionFinancieraID.ColumnEdit = Me.cboVariacionFinanciera
        Me.colVariacionFinancieraID.FieldName = "VariacionFinancieraID"
        Me.colVariacionFinancieraID.Name = "colVariacionFinancieraID"
        Me.colVariacionFinancieraID.OptionsColumn.FixedWidth = True
        Me.colVariacionFinancieraID.Visible = True
        Me.colVariacionFinancieraID.VisibleIndex = 8
        Me.colVariacionFinancieraID.Width = 87
        '
        'cboVariacionFinanciera
        '
        Me.cboVariacionFinanciera.AutoHeight = False
        Me.cboVariacionFinanciera.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVariacionFinanciera.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Variación Financiera", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboVariacionFinanciera.DataSource = Me.bsVariacionesFinancieras
        Me.cboVariacionFinanciera.DisplayMember = "Descripcion"
        Me.cboVariacionFinanciera.Name = "cboVariacionFinanciera"
        Me.cboVariacionFinanciera.NullText = ""
        Me.cboVariacionFinanciera.ValueMember = "IDVariacionFinanciera"
        '
        'bsVariacionesFinancieras
        '
        Me.bsVariacionesFinancieras.DataMember = "Variaciones_Financieras"
        Me.bsVariacionesFinancieras.DataSource = Me.VariacionesFinancierasDS1
        '
        'VariacionesFinancierasDS1
        '
        Me.VariacionesFinancierasDS1.DataSetName = "VariacionesFinancierasDS"
        Me.VariacionesFinancierasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colImporteVariacionF
        '
        Me.colImporteVariacionF.Caption = "Variación"
        Me.colImporteVariacionF.FieldName = "ImporteVariacionF"
        Me.colImporteVariacionF.Name = "colImporteVariacionF"
        Me.colImporteVariacionF.OptionsColumn.FixedWidth = True
        Me.colImporteVariacionF.Visible = True
        Me.colImporteVariacionF.VisibleIndex = 9
        Me.colImporteVariacionF.Width = 63
        '
        'colPorcVariacionF
        '
        Me.colPorcVariacionF.ColumnEdit = Me.rbPorcVariacionF
        Me.colPorcVariacionF.FieldName = "PorcVariacionF"
        Me.colPorcVariacionF.Name = "colPorcVariacionF"
        Me.colPorcVariacionF.OptionsColumn.FixedWidth = True
        Me.colPorcVariacionF.Visible = True
        Me.colPorcVariacionF.VisibleIndex = 10
        Me.colPorcVariacionF.Width = 150
        '
        'rbPorcVariacionF
        '
        Me.rbPorcVariacionF.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Porcentaje"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Importe")})
        Me.rbPorcVariacionF.Name = "rbPorcVariacionF"
        '
        'fFormasPago
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.dgFormasPago)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fFormasPago"
        Me.Text = "fFormasPago"
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFormasPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFormasPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoEfecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTiposEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiposEfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormaEfecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVariacionFinanciera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVariacionesFinancieras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VariacionesFinancierasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbPorcVariacionF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents dgFormasPago As DevExpress.XtraGrid.GridControl
    Friend WithEvents FormasPagoDS1 As EnlaceDatos.FormasPagoDS
    Friend WithEvents bsFormasPago As System.Windows.Forms.BindingSource
    Friend WithEvents TiposEfectosDS1 As EnlaceDatos.TiposEfectosDS
    Friend WithEvents FormasEfectosDS1 As EnlaceDatos.FormasEfectosDS
    Friend WithEvents bsTiposEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents bsFormasEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents cboTipoEfecto As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cboFormaEfecto As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents rbPorcVariacionF As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents VariacionesFinancierasDS1 As EnlaceDatos.VariacionesFinancierasDS
    Friend WithEvents bsVariacionesFinancieras As System.Windows.Forms.BindingSource
    Friend WithEvents gvFormasPago As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDFormaPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoEfectoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormaEfectoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroEfectos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiasEntreVto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiasPrimerVto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colACartera As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcentaje1Vto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVariacionFinancieraID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboVariacionFinanciera As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colImporteVariacionF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcVariacionF As DevExpress.XtraGrid.Columns.GridColumn
End Class
