<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTaxonomia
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
        Me.components = New System.ComponentModel.Container
        Me.bsTaxonesArticulos = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxonesDS1 = New EnlaceDatos.TaxonesDS
        Me.tlTaxones = New DevExpress.XtraTreeList.TreeList
        Me.colIDTaxon = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colDescripcion = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.btnNodo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colTaxonID = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.btnAñadirCategoria = New DevExpress.XtraEditors.SimpleButton
        Me.dgTaxones = New DevExpress.XtraGrid.GridControl
        Me.gvTaxones = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colIDTaxonArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTaxonID1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnArticulo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colTempDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        CType(Me.bsTaxonesArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxonesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tlTaxones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.dgTaxones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTaxones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bsTaxonesArticulos
        '
        Me.bsTaxonesArticulos.DataMember = "Taxones_Articulos"
        Me.bsTaxonesArticulos.DataSource = Me.TaxonesDS1
        '
        'TaxonesDS1
        '
        Me.TaxonesDS1.DataSetName = "TaxonesDS"
        Me.TaxonesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tlTaxones
        '
        Me.tlTaxones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tlTaxones.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colIDTaxon, Me.colDescripcion, Me.colTaxonID})
        Me.tlTaxones.Location = New System.Drawing.Point(12, 12)
        Me.tlTaxones.Name = "tlTaxones"
        Me.tlTaxones.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnNodo})
        Me.tlTaxones.Size = New System.Drawing.Size(222, 574)
        Me.tlTaxones.TabIndex = 2
        '
        'colIDTaxon
        '
        Me.colIDTaxon.Caption = "IDTaxon"
        Me.colIDTaxon.FieldName = "IDTaxon"
        Me.colIDTaxon.Name = "colIDTaxon"
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Categorías"
        Me.colDescripcion.ColumnEdit = Me.btnNodo
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 0
        '
        'btnNodo
        '
        Me.btnNodo.AutoHeight = False
        Me.btnNodo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.btnNodo.Name = "btnNodo"
        '
        'colTaxonID
        '
        Me.colTaxonID.Caption = "TaxonID"
        Me.colTaxonID.FieldName = "TaxonID"
        Me.colTaxonID.Name = "colTaxonID"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 623)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(1028, 25)
        Me.pnlNavegacion.TabIndex = 47
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 25)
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
        'btnAñadirCategoria
        '
        Me.btnAñadirCategoria.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAñadirCategoria.Location = New System.Drawing.Point(12, 592)
        Me.btnAñadirCategoria.Name = "btnAñadirCategoria"
        Me.btnAñadirCategoria.Size = New System.Drawing.Size(222, 28)
        Me.btnAñadirCategoria.TabIndex = 48
        Me.btnAñadirCategoria.Text = "Añadir Categoría"
        '
        'dgTaxones
        '
        Me.dgTaxones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgTaxones.DataSource = Me.bsTaxonesArticulos
        Me.dgTaxones.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgTaxones.Location = New System.Drawing.Point(5, 23)
        Me.dgTaxones.MainView = Me.gvTaxones
        Me.dgTaxones.Name = "dgTaxones"
        Me.dgTaxones.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnArticulo})
        Me.dgTaxones.Size = New System.Drawing.Size(740, 546)
        Me.dgTaxones.TabIndex = 49
        Me.dgTaxones.UseEmbeddedNavigator = True
        Me.dgTaxones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTaxones})
        '
        'gvTaxones
        '
        Me.gvTaxones.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDTaxonArticulo, Me.colTaxonID1, Me.colArticuloID, Me.colTempCodigo, Me.colTempDescripcion})
        Me.gvTaxones.GridControl = Me.dgTaxones
        Me.gvTaxones.Name = "gvTaxones"
        Me.gvTaxones.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvTaxones.OptionsView.ShowGroupPanel = False
        '
        'colIDTaxonArticulo
        '
        Me.colIDTaxonArticulo.FieldName = "IDTaxonArticulo"
        Me.colIDTaxonArticulo.Name = "colIDTaxonArticulo"
        Me.colIDTaxonArticulo.OptionsColumn.ReadOnly = True
        Me.colIDTaxonArticulo.Width = 89
        '
        'colTaxonID1
        '
        Me.colTaxonID1.FieldName = "TaxonID"
        Me.colTaxonID1.Name = "colTaxonID1"
        Me.colTaxonID1.Width = 89
        '
        'colArticuloID
        '
        Me.colArticuloID.FieldName = "ArticuloID"
        Me.colArticuloID.Name = "colArticuloID"
        Me.colArticuloID.Width = 91
        '
        'colTempCodigo
        '
        Me.colTempCodigo.Caption = "Código"
        Me.colTempCodigo.ColumnEdit = Me.btnArticulo
        Me.colTempCodigo.FieldName = "TempCodigo"
        Me.colTempCodigo.Name = "colTempCodigo"
        Me.colTempCodigo.OptionsColumn.FixedWidth = True
        Me.colTempCodigo.Visible = True
        Me.colTempCodigo.VisibleIndex = 0
        Me.colTempCodigo.Width = 113
        '
        'btnArticulo
        '
        Me.btnArticulo.AutoHeight = False
        Me.btnArticulo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.btnArticulo.Name = "btnArticulo"
        '
        'colTempDescripcion
        '
        Me.colTempDescripcion.Caption = "Descripción"
        Me.colTempDescripcion.FieldName = "TempDescripcion"
        Me.colTempDescripcion.Name = "colTempDescripcion"
        Me.colTempDescripcion.OptionsColumn.AllowEdit = False
        Me.colTempDescripcion.Visible = True
        Me.colTempDescripcion.VisibleIndex = 1
        Me.colTempDescripcion.Width = 89
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.dgTaxones)
        Me.GroupControl1.Location = New System.Drawing.Point(255, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(750, 574)
        Me.GroupControl1.TabIndex = 50
        Me.GroupControl1.Text = "Artículos Relacionados"
        '
        'fTaxonomia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 648)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnAñadirCategoria)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.tlTaxones)
        Me.Name = "fTaxonomia"
        Me.Text = "Taxonomía"
        CType(Me.bsTaxonesArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxonesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tlTaxones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.dgTaxones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTaxones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TaxonesDS1 As EnlaceDatos.TaxonesDS
    Friend WithEvents bsTaxonesArticulos As System.Windows.Forms.BindingSource
    Friend WithEvents tlTaxones As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colIDTaxon As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDescripcion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colTaxonID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnNodo As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents btnAñadirCategoria As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgTaxones As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTaxones As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDTaxonArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxonID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnArticulo As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
End Class
