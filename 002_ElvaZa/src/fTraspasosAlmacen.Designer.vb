<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTraspasosAlmacen
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlmacenesDS1 = New EnlaceDatos.AlmacenesDS
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cboOrigen = New DevExpress.XtraEditors.LookUpEdit
        Me.bsAlmacenesOrigen = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.cboDestino = New DevExpress.XtraEditors.LookUpEdit
        Me.bsAlmacenesDestino = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnTraspasar = New DevExpress.XtraEditors.SimpleButton
        Me.dgTraspaso = New DevExpress.XtraGrid.GridControl
        Me.bsTraspasoMaterial = New System.Windows.Forms.BindingSource(Me.components)
        Me.TraspasoMaterialDS1 = New EnlaceDatos.TraspasoMaterialDS
        Me.gvTraspaso = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempStock = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCantidadTraspaso = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.AlmacenesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOrigen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlmacenesOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDestino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlmacenesDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTraspaso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTraspasoMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TraspasoMaterialDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTraspaso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AlmacenesDS1
        '
        Me.AlmacenesDS1.DataSetName = "AlmacenesDS"
        Me.AlmacenesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Origen"
        '
        'cboOrigen
        '
        Me.cboOrigen.Location = New System.Drawing.Point(60, 12)
        Me.cboOrigen.Name = "cboOrigen"
        Me.cboOrigen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOrigen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Almacén", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cboOrigen.Properties.DataSource = Me.bsAlmacenesOrigen
        Me.cboOrigen.Properties.DisplayMember = "Descripcion"
        Me.cboOrigen.Properties.NullText = ""
        Me.cboOrigen.Properties.ValueMember = "IDAlmacen"
        Me.cboOrigen.Size = New System.Drawing.Size(200, 20)
        Me.cboOrigen.TabIndex = 1
        '
        'bsAlmacenesOrigen
        '
        Me.bsAlmacenesOrigen.DataMember = "Almacenes"
        Me.bsAlmacenesOrigen.DataSource = Me.AlmacenesDS1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(280, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Destino"
        '
        'cboDestino
        '
        Me.cboDestino.Location = New System.Drawing.Point(330, 12)
        Me.cboDestino.Name = "cboDestino"
        Me.cboDestino.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDestino.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Almacén", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cboDestino.Properties.DataSource = Me.bsAlmacenesDestino
        Me.cboDestino.Properties.DisplayMember = "Descripcion"
        Me.cboDestino.Properties.NullText = ""
        Me.cboDestino.Properties.ValueMember = "IDAlmacen"
        Me.cboDestino.Size = New System.Drawing.Size(200, 20)
        Me.cboDestino.TabIndex = 3
        '
        'bsAlmacenesDestino
        '
        Me.bsAlmacenesDestino.DataMember = "Almacenes"
        Me.bsAlmacenesDestino.DataSource = Me.AlmacenesDS1
        '
        'btnTraspasar
        '
        Me.btnTraspasar.Location = New System.Drawing.Point(545, 10)
        Me.btnTraspasar.Name = "btnTraspasar"
        Me.btnTraspasar.Size = New System.Drawing.Size(75, 23)
        Me.btnTraspasar.TabIndex = 4
        Me.btnTraspasar.Text = "Traspasar"
        '
        'dgTraspaso
        '
        Me.dgTraspaso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgTraspaso.DataSource = Me.bsTraspasoMaterial
        Me.dgTraspaso.Location = New System.Drawing.Point(12, 40)
        Me.dgTraspaso.MainView = Me.gvTraspaso
        Me.dgTraspaso.Name = "dgTraspaso"
        Me.dgTraspaso.Size = New System.Drawing.Size(760, 420)
        Me.dgTraspaso.TabIndex = 5
        Me.dgTraspaso.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTraspaso})
        '
        'bsTraspasoMaterial
        '
        Me.bsTraspasoMaterial.DataMember = "TraspasoMaterial"
        Me.bsTraspasoMaterial.DataSource = Me.TraspasoMaterialDS1
        '
        'TraspasoMaterialDS1
        '
        Me.TraspasoMaterialDS1.DataSetName = "TraspasoMaterialDS"
        Me.TraspasoMaterialDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvTraspaso
        '
        Me.gvTraspaso.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo, Me.colDescripcion, Me.colTempStock, Me.colTempCantidadTraspaso})
        Me.gvTraspaso.GridControl = Me.dgTraspaso
        Me.gvTraspaso.Name = "gvTraspaso"
        Me.gvTraspaso.OptionsView.ShowGroupPanel = False
        '
        'colCodigo
        '
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.AllowEdit = False
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        Me.colCodigo.Width = 100
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripción"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 300
        '
        'colTempStock
        '
        Me.colTempStock.Caption = "Stock"
        Me.colTempStock.FieldName = "TempStock"
        Me.colTempStock.Name = "colTempStock"
        Me.colTempStock.OptionsColumn.AllowEdit = False
        Me.colTempStock.Visible = True
        Me.colTempStock.VisibleIndex = 2
        Me.colTempStock.Width = 80
        '
        'colTempCantidadTraspaso
        '
        Me.colTempCantidadTraspaso.Caption = "Cantidad a traspasar"
        Me.colTempCantidadTraspaso.FieldName = "TempCantidadTraspaso"
        Me.colTempCantidadTraspaso.Name = "colTempCantidadTraspaso"
        Me.colTempCantidadTraspaso.Visible = True
        Me.colTempCantidadTraspaso.VisibleIndex = 3
        Me.colTempCantidadTraspaso.Width = 120
        '
        'fTraspasosAlmacen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 472)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cboOrigen)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.cboDestino)
        Me.Controls.Add(Me.btnTraspasar)
        Me.Controls.Add(Me.dgTraspaso)
        Me.Name = "fTraspasosAlmacen"
        Me.Text = "Traspasos de Material"
        CType(Me.AlmacenesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOrigen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlmacenesOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDestino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlmacenesDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTraspaso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTraspasoMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TraspasoMaterialDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTraspaso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AlmacenesDS1 As EnlaceDatos.AlmacenesDS
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOrigen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsAlmacenesOrigen As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDestino As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsAlmacenesDestino As System.Windows.Forms.BindingSource
    Friend WithEvents btnTraspasar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgTraspaso As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsTraspasoMaterial As System.Windows.Forms.BindingSource
    Friend WithEvents TraspasoMaterialDS1 As EnlaceDatos.TraspasoMaterialDS
    Friend WithEvents gvTraspaso As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCantidadTraspaso As DevExpress.XtraGrid.Columns.GridColumn
End Class
