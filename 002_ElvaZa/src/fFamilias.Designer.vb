<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fFamilias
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fFamilias))
        Me.gvSubFamilias = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSubFamiliaDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtSubFamiliaCodigo = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colSubFamiliaCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtSubFamiliaDescripcion = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.dgFamilias = New DevExpress.XtraGrid.GridControl
        Me.bsFamilias = New System.Windows.Forms.BindingSource(Me.components)
        Me.FamiliasDS1 = New EnlaceDatos.FamiliasDS
        Me.gvFamilias = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colFamiliaCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtFamiliaCodigo = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colFamiliaDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtFamiliaDescripcion = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        CType(Me.gvSubFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtSubFamiliaCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtSubFamiliaDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtFamiliaCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtFamiliaDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gvSubFamilias
        '
        Me.gvSubFamilias.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSubFamiliaDescripcion, Me.colSubFamiliaCodigo})
        Me.gvSubFamilias.GridControl = Me.dgFamilias
        Me.gvSubFamilias.Name = "gvSubFamilias"
        Me.gvSubFamilias.OptionsDetail.ShowDetailTabs = False
        Me.gvSubFamilias.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvSubFamilias.OptionsView.ShowGroupPanel = False
        '
        'colSubFamiliaDescripcion
        '
        Me.colSubFamiliaDescripcion.Caption = "SubFamilia"
        Me.colSubFamiliaDescripcion.ColumnEdit = Me.coltxtSubFamiliaDescripcion
        Me.colSubFamiliaDescripcion.FieldName = "Descripcion"
        Me.colSubFamiliaDescripcion.Name = "colSubFamiliaDescripcion"
        Me.colSubFamiliaDescripcion.Visible = True
        Me.colSubFamiliaDescripcion.VisibleIndex = 1
        Me.colSubFamiliaDescripcion.Width = 725
        '
        'coltxtSubFamiliaCodigo
        '
        Me.coltxtSubFamiliaCodigo.AutoHeight = False
        Me.coltxtSubFamiliaCodigo.Name = "coltxtSubFamiliaCodigo"
        '
        'colSubFamiliaCodigo
        '
        Me.colSubFamiliaCodigo.Caption = "Código"
        Me.colSubFamiliaCodigo.ColumnEdit = Me.coltxtSubFamiliaCodigo
        Me.colSubFamiliaCodigo.FieldName = "Codigo"
        Me.colSubFamiliaCodigo.Name = "colSubFamiliaCodigo"
        Me.colSubFamiliaCodigo.Visible = True
        Me.colSubFamiliaCodigo.VisibleIndex = 0
        Me.colSubFamiliaCodigo.Width = 250
        '
        'coltxtSubFamiliaDescripcion
        '
        Me.coltxtSubFamiliaDescripcion.AutoHeight = False
        Me.coltxtSubFamiliaDescripcion.Name = "coltxtSubFamiliaDescripcion"
        '
        'dgFamilias
        '
        Me.dgFamilias.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgFamilias.DataSource = Me.bsFamilias
        Me.dgFamilias.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgFamilias.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgFamilias.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        GridLevelNode1.LevelTemplate = Me.gvSubFamilias
        GridLevelNode1.RelationName = "FK_familias_subfamilias"
        Me.dgFamilias.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.dgFamilias.Location = New System.Drawing.Point(12, 12)
        Me.dgFamilias.MainView = Me.gvFamilias
        Me.dgFamilias.Name = "dgFamilias"
        Me.dgFamilias.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.coltxtFamiliaCodigo, Me.coltxtFamiliaDescripcion, Me.coltxtSubFamiliaCodigo, Me.coltxtSubFamiliaDescripcion})
        Me.dgFamilias.Size = New System.Drawing.Size(844, 611)
        Me.dgFamilias.TabIndex = 4
        Me.dgFamilias.UseEmbeddedNavigator = True
        Me.dgFamilias.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFamilias, Me.gvSubFamilias})
        '
        'bsFamilias
        '
        Me.bsFamilias.DataMember = "familias"
        Me.bsFamilias.DataSource = Me.FamiliasDS1
        '
        'FamiliasDS1
        '
        Me.FamiliasDS1.CampoCabecera = Nothing
        Me.FamiliasDS1.ColumnaAgrupacion = "TempFamilia"
        Me.FamiliasDS1.ColumnaDevolver = "IDSubFamilia"
        Me.FamiliasDS1.ColumnaOrdenacion = "TempFamilia"
        Me.FamiliasDS1.ColumnasMantenimiento = CType(resources.GetObject("FamiliasDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.FamiliasDS1.DataSetName = "FamiliasDS"
        Me.FamiliasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.FamiliasDS1.TablaMantenimiento = Me.FamiliasDS1.SubFamilias
        Me.FamiliasDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'gvFamilias
        '
        Me.gvFamilias.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFamiliaCodigo, Me.colFamiliaDescripcion})
        Me.gvFamilias.GridControl = Me.dgFamilias
        Me.gvFamilias.Name = "gvFamilias"
        Me.gvFamilias.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvFamilias.OptionsDetail.AllowExpandEmptyDetails = True
        Me.gvFamilias.OptionsDetail.ShowDetailTabs = False
        Me.gvFamilias.OptionsMenu.EnableColumnMenu = False
        Me.gvFamilias.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvFamilias.OptionsView.ShowGroupPanel = False
        '
        'colFamiliaCodigo
        '
        Me.colFamiliaCodigo.Caption = "Código"
        Me.colFamiliaCodigo.ColumnEdit = Me.coltxtFamiliaCodigo
        Me.colFamiliaCodigo.FieldName = "Codigo"
        Me.colFamiliaCodigo.Name = "colFamiliaCodigo"
        Me.colFamiliaCodigo.Visible = True
        Me.colFamiliaCodigo.VisibleIndex = 0
        Me.colFamiliaCodigo.Width = 250
        '
        'coltxtFamiliaCodigo
        '
        Me.coltxtFamiliaCodigo.AutoHeight = False
        Me.coltxtFamiliaCodigo.MaxLength = 25
        Me.coltxtFamiliaCodigo.Name = "coltxtFamiliaCodigo"
        '
        'colFamiliaDescripcion
        '
        Me.colFamiliaDescripcion.Caption = "Familia"
        Me.colFamiliaDescripcion.ColumnEdit = Me.coltxtFamiliaDescripcion
        Me.colFamiliaDescripcion.FieldName = "Descripcion"
        Me.colFamiliaDescripcion.Name = "colFamiliaDescripcion"
        Me.colFamiliaDescripcion.Visible = True
        Me.colFamiliaDescripcion.VisibleIndex = 1
        Me.colFamiliaDescripcion.Width = 725
        '
        'coltxtFamiliaDescripcion
        '
        Me.coltxtFamiliaDescripcion.AutoHeight = False
        Me.coltxtFamiliaDescripcion.Name = "coltxtFamiliaDescripcion"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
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
        'fFamilias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.dgFamilias)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fFamilias"
        Me.Text = "fFamilias"
        CType(Me.gvSubFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtSubFamiliaCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtSubFamiliaDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtFamiliaCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtFamiliaDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FamiliasDS1 As EnlaceDatos.FamiliasDS
    Friend WithEvents bsFamilias As System.Windows.Forms.BindingSource
    Friend WithEvents dgFamilias As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSubFamilias As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSubFamiliaDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvFamilias As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFamiliaDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubFamiliaCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFamiliaCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltxtFamiliaCodigo As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents coltxtSubFamiliaCodigo As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents coltxtSubFamiliaDescripcion As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents coltxtFamiliaDescripcion As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
