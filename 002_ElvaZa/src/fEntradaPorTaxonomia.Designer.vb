<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fEntradaPorTaxonomia
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.dgArticulos = New DevExpress.XtraGrid.GridControl
        Me.bsArticulos = New System.Windows.Forms.BindingSource(components)
        Me.ArticulosDS1 = New EnlaceDatos.ArticulosDS
        Me.gvArticulos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.cboTax1 = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTax1 = New System.Windows.Forms.BindingSource(components)
        Me.TaxonesDS1 = New EnlaceDatos.TaxonesDS
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.cboTax8 = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTax8 = New System.Windows.Forms.BindingSource(components)
        Me.cboTax7 = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTax7 = New System.Windows.Forms.BindingSource(components)
        Me.cboTax6 = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTax6 = New System.Windows.Forms.BindingSource(components)
        Me.cboTax5 = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTax5 = New System.Windows.Forms.BindingSource(components)
        Me.cboTax4 = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTax4 = New System.Windows.Forms.BindingSource(components)
        Me.cboTax3 = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTax3 = New System.Windows.Forms.BindingSource(components)
        Me.cboTax2 = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTax2 = New System.Windows.Forms.BindingSource(components)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dgArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.cboTax1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxonesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboTax8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTax8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTax7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTax7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTax6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTax6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTax5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTax5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTax4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTax4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTax3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTax3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTax2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTax2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.dgArticulos)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 83)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1050, 589)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Seleccione los Artículos"
        '
        'dgArticulos
        '
        Me.dgArticulos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgArticulos.DataSource = Me.bsArticulos
        Me.dgArticulos.Location = New System.Drawing.Point(5, 23)
        Me.dgArticulos.MainView = Me.gvArticulos
        Me.dgArticulos.Name = "dgArticulos"
        Me.dgArticulos.Size = New System.Drawing.Size(1040, 561)
        Me.dgArticulos.TabIndex = 0
        Me.dgArticulos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvArticulos})
        '
        'bsArticulos
        '
        Me.bsArticulos.DataMember = "Articulos"
        Me.bsArticulos.DataSource = Me.ArticulosDS1
        '
        'ArticulosDS1
        '
        Me.ArticulosDS1.CampoCabecera = "Codigo"
        Me.ArticulosDS1.ColumnaAgrupacion = ""
        Me.ArticulosDS1.ColumnaDevolver = "IDArticulo"
        Me.ArticulosDS1.ColumnaOrdenacion = Nothing
        Me.ArticulosDS1.ColumnasMantenimiento = Nothing
        Me.ArticulosDS1.DataSetName = "ArticulosDS"
        Me.ArticulosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ArticulosDS1.TablaMantenimiento = Me.ArticulosDS1.Articulos
        Me.ArticulosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'gvArticulos
        '
        Me.gvArticulos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo, Me.colDescripcion, Me.colTempSubFamilia, Me.colTempFamilia, Me.colTempCantidad})
        Me.gvArticulos.GridControl = Me.dgArticulos
        Me.gvArticulos.Name = "gvArticulos"
        Me.gvArticulos.OptionsView.ShowDetailButtons = False
        Me.gvArticulos.OptionsView.ShowGroupPanel = False
        '
        'colCodigo
        '
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.AllowEdit = False
        Me.colCodigo.OptionsColumn.FixedWidth = True
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        Me.colCodigo.Width = 147
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 412
        '
        'colTempSubFamilia
        '
        Me.colTempSubFamilia.FieldName = "TempSubFamilia"
        Me.colTempSubFamilia.Name = "colTempSubFamilia"
        Me.colTempSubFamilia.OptionsColumn.AllowEdit = False
        Me.colTempSubFamilia.OptionsColumn.FixedWidth = True
        Me.colTempSubFamilia.Visible = True
        Me.colTempSubFamilia.VisibleIndex = 2
        Me.colTempSubFamilia.Width = 180
        '
        'colTempFamilia
        '
        Me.colTempFamilia.FieldName = "TempFamilia"
        Me.colTempFamilia.Name = "colTempFamilia"
        Me.colTempFamilia.OptionsColumn.AllowEdit = False
        Me.colTempFamilia.OptionsColumn.FixedWidth = True
        Me.colTempFamilia.Visible = True
        Me.colTempFamilia.VisibleIndex = 3
        Me.colTempFamilia.Width = 180
        '
        'colTempCantidad
        '
        Me.colTempCantidad.Caption = "Cantidad"
        Me.colTempCantidad.FieldName = "TempCantidad"
        Me.colTempCantidad.Name = "colTempCantidad"
        Me.colTempCantidad.OptionsColumn.FixedWidth = True
        Me.colTempCantidad.Visible = True
        Me.colTempCantidad.VisibleIndex = 4
        Me.colTempCantidad.Width = 100
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 697)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(1074, 25)
        Me.pnlNavegacion.TabIndex = 48
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1074, 25)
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
        Me.tsbGrabar.Image = My.Resources.Resources.imgAñadir
        Me.tsbGrabar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGrabar.Name = "tsbGrabar"
        Me.tsbGrabar.Size = New System.Drawing.Size(65, 22)
        Me.tsbGrabar.Text = "Aceptar"
        '
        'lblNumTotal
        '
        Me.lblNumTotal.Name = "lblNumTotal"
        Me.lblNumTotal.Size = New System.Drawing.Size(0, 22)
        '
        'cboTax1
        '
        Me.cboTax1.Location = New System.Drawing.Point(23, 33)
        Me.cboTax1.Name = "cboTax1"
        Me.cboTax1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTax1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTax1.Properties.DataSource = Me.bsTax1
        Me.cboTax1.Properties.DisplayMember = "Descripcion"
        Me.cboTax1.Properties.NullText = ""
        Me.cboTax1.Properties.ValueMember = "IDTaxon"
        Me.cboTax1.Size = New System.Drawing.Size(113, 20)
        Me.cboTax1.TabIndex = 49
        '
        'bsTax1
        '
        Me.bsTax1.DataMember = "Taxones"
        Me.bsTax1.DataSource = Me.TaxonesDS1
        Me.bsTax1.Filter = ""
        '
        'TaxonesDS1
        '
        Me.TaxonesDS1.DataSetName = "TaxonesDS"
        Me.TaxonesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.cboTax8)
        Me.GroupControl2.Controls.Add(Me.cboTax7)
        Me.GroupControl2.Controls.Add(Me.cboTax6)
        Me.GroupControl2.Controls.Add(Me.cboTax5)
        Me.GroupControl2.Controls.Add(Me.cboTax4)
        Me.GroupControl2.Controls.Add(Me.cboTax3)
        Me.GroupControl2.Controls.Add(Me.cboTax2)
        Me.GroupControl2.Controls.Add(Me.cboTax1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1050, 65)
        Me.GroupControl2.TabIndex = 50
        Me.GroupControl2.Text = "Categorías"
        '
        'cboTax8
        '
        Me.cboTax8.Location = New System.Drawing.Point(856, 33)
        Me.cboTax8.Name = "cboTax8"
        Me.cboTax8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTax8.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTax8.Properties.DataSource = Me.bsTax8
        Me.cboTax8.Properties.DisplayMember = "Descripcion"
        Me.cboTax8.Properties.NullText = ""
        Me.cboTax8.Properties.ValueMember = "IDTaxon"
        Me.cboTax8.Size = New System.Drawing.Size(113, 20)
        Me.cboTax8.TabIndex = 56
        '
        'bsTax8
        '
        Me.bsTax8.DataMember = "Taxones"
        Me.bsTax8.DataSource = Me.TaxonesDS1
        '
        'cboTax7
        '
        Me.cboTax7.Location = New System.Drawing.Point(737, 33)
        Me.cboTax7.Name = "cboTax7"
        Me.cboTax7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTax7.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTax7.Properties.DataSource = Me.bsTax7
        Me.cboTax7.Properties.DisplayMember = "Descripcion"
        Me.cboTax7.Properties.NullText = ""
        Me.cboTax7.Properties.ValueMember = "IDTaxon"
        Me.cboTax7.Size = New System.Drawing.Size(113, 20)
        Me.cboTax7.TabIndex = 55
        '
        'bsTax7
        '
        Me.bsTax7.DataMember = "Taxones"
        Me.bsTax7.DataSource = Me.TaxonesDS1
        '
        'cboTax6
        '
        Me.cboTax6.Location = New System.Drawing.Point(618, 33)
        Me.cboTax6.Name = "cboTax6"
        Me.cboTax6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTax6.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTax6.Properties.DataSource = Me.bsTax6
        Me.cboTax6.Properties.DisplayMember = "Descripcion"
        Me.cboTax6.Properties.NullText = ""
        Me.cboTax6.Properties.ValueMember = "IDTaxon"
        Me.cboTax6.Size = New System.Drawing.Size(113, 20)
        Me.cboTax6.TabIndex = 54
        '
        'bsTax6
        '
        Me.bsTax6.DataMember = "Taxones"
        Me.bsTax6.DataSource = Me.TaxonesDS1
        '
        'cboTax5
        '
        Me.cboTax5.Location = New System.Drawing.Point(499, 33)
        Me.cboTax5.Name = "cboTax5"
        Me.cboTax5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTax5.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTax5.Properties.DataSource = Me.bsTax5
        Me.cboTax5.Properties.DisplayMember = "Descripcion"
        Me.cboTax5.Properties.NullText = ""
        Me.cboTax5.Properties.ValueMember = "IDTaxon"
        Me.cboTax5.Size = New System.Drawing.Size(113, 20)
        Me.cboTax5.TabIndex = 53
        '
        'bsTax5
        '
        Me.bsTax5.DataMember = "Taxones"
        Me.bsTax5.DataSource = Me.TaxonesDS1
        '
        'cboTax4
        '
        Me.cboTax4.Location = New System.Drawing.Point(380, 33)
        Me.cboTax4.Name = "cboTax4"
        Me.cboTax4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTax4.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTax4.Properties.DataSource = Me.bsTax4
        Me.cboTax4.Properties.DisplayMember = "Descripcion"
        Me.cboTax4.Properties.NullText = ""
        Me.cboTax4.Properties.ValueMember = "IDTaxon"
        Me.cboTax4.Size = New System.Drawing.Size(113, 20)
        Me.cboTax4.TabIndex = 52
        '
        'bsTax4
        '
        Me.bsTax4.DataMember = "Taxones"
        Me.bsTax4.DataSource = Me.TaxonesDS1
        '
        'cboTax3
        '
        Me.cboTax3.Location = New System.Drawing.Point(261, 33)
        Me.cboTax3.Name = "cboTax3"
        Me.cboTax3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTax3.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTax3.Properties.DataSource = Me.bsTax3
        Me.cboTax3.Properties.DisplayMember = "Descripcion"
        Me.cboTax3.Properties.NullText = ""
        Me.cboTax3.Properties.ValueMember = "IDTaxon"
        Me.cboTax3.Size = New System.Drawing.Size(113, 20)
        Me.cboTax3.TabIndex = 51
        '
        'bsTax3
        '
        Me.bsTax3.DataMember = "Taxones"
        Me.bsTax3.DataSource = Me.TaxonesDS1
        '
        'cboTax2
        '
        Me.cboTax2.Location = New System.Drawing.Point(142, 33)
        Me.cboTax2.Name = "cboTax2"
        Me.cboTax2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTax2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTax2.Properties.DataSource = Me.bsTax2
        Me.cboTax2.Properties.DisplayMember = "Descripcion"
        Me.cboTax2.Properties.NullText = ""
        Me.cboTax2.Properties.ValueMember = "IDTaxon"
        Me.cboTax2.Size = New System.Drawing.Size(113, 20)
        Me.cboTax2.TabIndex = 50
        '
        'bsTax2
        '
        Me.bsTax2.DataMember = "Taxones"
        Me.bsTax2.DataSource = Me.TaxonesDS1
        '
        'fEntradaPorTaxonomia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1074, 722)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "fEntradaPorTaxonomia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selección por Taxonomía"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.dgArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.cboTax1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxonesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboTax8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTax8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTax7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTax7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTax6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTax6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTax5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTax5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTax4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTax4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTax3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTax3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTax2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTax2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dgArticulos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvArticulos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboTax1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents bsArticulos As System.Windows.Forms.BindingSource
    Friend WithEvents ArticulosDS1 As EnlaceDatos.ArticulosDS
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempSubFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TaxonesDS1 As EnlaceDatos.TaxonesDS
    Friend WithEvents bsTax1 As System.Windows.Forms.BindingSource
    Friend WithEvents bsTax2 As System.Windows.Forms.BindingSource
    Friend WithEvents bsTax3 As System.Windows.Forms.BindingSource
    Friend WithEvents bsTax4 As System.Windows.Forms.BindingSource
    Friend WithEvents bsTax5 As System.Windows.Forms.BindingSource
    Friend WithEvents bsTax6 As System.Windows.Forms.BindingSource
    Friend WithEvents bsTax7 As System.Windows.Forms.BindingSource
    Friend WithEvents bsTax8 As System.Windows.Forms.BindingSource
    Friend WithEvents cboTax8 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboTax7 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboTax6 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboTax5 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboTax4 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboTax3 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboTax2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colTempCantidad As DevExpress.XtraGrid.Columns.GridColumn
End Class
