<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAlmacen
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cboAlmacen = New DevExpress.XtraEditors.LookUpEdit
        Me.bsAlmacenes = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlmacenesDS1 = New EnlaceDatos.AlmacenesDS
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.dtFecha = New DevExpress.XtraEditors.DateEdit
        Me.btnCargar = New DevExpress.XtraEditors.SimpleButton
        Me.dgAlmacen = New DevExpress.XtraGrid.GridControl
        Me.bsEstadoAlmacen = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstadoAlmacenDS1 = New EnlaceDatos.EstadoAlmacenDS
        Me.gvAlmacen = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLote = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCaducidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.cboAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlmacenes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlmacenesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEstadoAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Almacén"
        '
        'cboAlmacen
        '
        Me.cboAlmacen.Location = New System.Drawing.Point(60, 12)
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Almacén", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cboAlmacen.Properties.DataSource = Me.bsAlmacenes
        Me.cboAlmacen.Properties.DisplayMember = "Descripcion"
        Me.cboAlmacen.Properties.NullText = ""
        Me.cboAlmacen.Properties.ValueMember = "IDAlmacen"
        Me.cboAlmacen.Size = New System.Drawing.Size(200, 20)
        Me.cboAlmacen.TabIndex = 1
        '
        'bsAlmacenes
        '
        Me.bsAlmacenes.DataMember = "Almacenes"
        Me.bsAlmacenes.DataSource = Me.AlmacenesDS1
        '
        'AlmacenesDS1
        '
        Me.AlmacenesDS1.DataSetName = "AlmacenesDS"
        Me.AlmacenesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(275, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "A fecha"
        '
        'dtFecha
        '
        Me.dtFecha.EditValue = Nothing
        Me.dtFecha.Location = New System.Drawing.Point(320, 12)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFecha.Size = New System.Drawing.Size(100, 20)
        Me.dtFecha.TabIndex = 3
        '
        'btnCargar
        '
        Me.btnCargar.Location = New System.Drawing.Point(430, 10)
        Me.btnCargar.Name = "btnCargar"
        Me.btnCargar.Size = New System.Drawing.Size(75, 23)
        Me.btnCargar.TabIndex = 4
        Me.btnCargar.Text = "Cargar"
        '
        'dgAlmacen
        '
        Me.dgAlmacen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgAlmacen.DataSource = Me.bsEstadoAlmacen
        Me.dgAlmacen.Location = New System.Drawing.Point(12, 40)
        Me.dgAlmacen.MainView = Me.gvAlmacen
        Me.dgAlmacen.Name = "dgAlmacen"
        Me.dgAlmacen.Size = New System.Drawing.Size(860, 420)
        Me.dgAlmacen.TabIndex = 5
        Me.dgAlmacen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlmacen})
        '
        'bsEstadoAlmacen
        '
        Me.bsEstadoAlmacen.DataMember = "Estado_Almacen"
        Me.bsEstadoAlmacen.DataSource = Me.EstadoAlmacenDS1
        '
        'EstadoAlmacenDS1
        '
        Me.EstadoAlmacenDS1.DataSetName = "EstadoAlmacenDS"
        Me.EstadoAlmacenDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvAlmacen
        '
        Me.gvAlmacen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempCodigo, Me.colTempDescripcion, Me.colUbicacion1, Me.colUbicacion2, Me.colUbicacion3, Me.colUbicacion4, Me.colLote, Me.colCaducidad, Me.colStock})
        Me.gvAlmacen.GridControl = Me.dgAlmacen
        Me.gvAlmacen.Name = "gvAlmacen"
        Me.gvAlmacen.OptionsBehavior.Editable = False
        Me.gvAlmacen.OptionsView.ShowGroupPanel = False
        '
        'colTempCodigo
        '
        Me.colTempCodigo.Caption = "Código"
        Me.colTempCodigo.FieldName = "TempCodigo"
        Me.colTempCodigo.Name = "colTempCodigo"
        Me.colTempCodigo.OptionsColumn.AllowEdit = False
        Me.colTempCodigo.Visible = True
        Me.colTempCodigo.VisibleIndex = 0
        Me.colTempCodigo.Width = 90
        '
        'colTempDescripcion
        '
        Me.colTempDescripcion.Caption = "Descripción"
        Me.colTempDescripcion.FieldName = "TempDescripcion"
        Me.colTempDescripcion.Name = "colTempDescripcion"
        Me.colTempDescripcion.OptionsColumn.AllowEdit = False
        Me.colTempDescripcion.Visible = True
        Me.colTempDescripcion.VisibleIndex = 1
        Me.colTempDescripcion.Width = 250
        '
        'colUbicacion1
        '
        Me.colUbicacion1.Caption = "Ubicación 1"
        Me.colUbicacion1.FieldName = "Ubicacion1"
        Me.colUbicacion1.Name = "colUbicacion1"
        Me.colUbicacion1.OptionsColumn.AllowEdit = False
        Me.colUbicacion1.Visible = True
        Me.colUbicacion1.VisibleIndex = 2
        Me.colUbicacion1.Width = 70
        '
        'colUbicacion2
        '
        Me.colUbicacion2.Caption = "Ubicación 2"
        Me.colUbicacion2.FieldName = "Ubicacion2"
        Me.colUbicacion2.Name = "colUbicacion2"
        Me.colUbicacion2.OptionsColumn.AllowEdit = False
        Me.colUbicacion2.Visible = True
        Me.colUbicacion2.VisibleIndex = 3
        Me.colUbicacion2.Width = 70
        '
        'colUbicacion3
        '
        Me.colUbicacion3.Caption = "Ubicación 3"
        Me.colUbicacion3.FieldName = "Ubicacion3"
        Me.colUbicacion3.Name = "colUbicacion3"
        Me.colUbicacion3.OptionsColumn.AllowEdit = False
        Me.colUbicacion3.Visible = True
        Me.colUbicacion3.VisibleIndex = 4
        Me.colUbicacion3.Width = 70
        '
        'colUbicacion4
        '
        Me.colUbicacion4.Caption = "Ubicación 4"
        Me.colUbicacion4.FieldName = "Ubicacion4"
        Me.colUbicacion4.Name = "colUbicacion4"
        Me.colUbicacion4.OptionsColumn.AllowEdit = False
        Me.colUbicacion4.Visible = True
        Me.colUbicacion4.VisibleIndex = 5
        Me.colUbicacion4.Width = 70
        '
        'colLote
        '
        Me.colLote.Caption = "Lote"
        Me.colLote.FieldName = "Lote"
        Me.colLote.Name = "colLote"
        Me.colLote.OptionsColumn.AllowEdit = False
        Me.colLote.Visible = True
        Me.colLote.VisibleIndex = 6
        Me.colLote.Width = 80
        '
        'colCaducidad
        '
        Me.colCaducidad.Caption = "Caducidad"
        Me.colCaducidad.FieldName = "Caducidad"
        Me.colCaducidad.Name = "colCaducidad"
        Me.colCaducidad.OptionsColumn.AllowEdit = False
        Me.colCaducidad.Visible = True
        Me.colCaducidad.VisibleIndex = 7
        Me.colCaducidad.Width = 80
        '
        'colStock
        '
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "Stock"
        Me.colStock.Name = "colStock"
        Me.colStock.OptionsColumn.AllowEdit = False
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 8
        Me.colStock.Width = 70
        '
        'fAlmacen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 472)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cboAlmacen)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.dtFecha)
        Me.Controls.Add(Me.btnCargar)
        Me.Controls.Add(Me.dgAlmacen)
        Me.Name = "fAlmacen"
        Me.Text = "Almacén"
        CType(Me.cboAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlmacenes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlmacenesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEstadoAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsAlmacenes As System.Windows.Forms.BindingSource
    Friend WithEvents AlmacenesDS1 As EnlaceDatos.AlmacenesDS
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnCargar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgAlmacen As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsEstadoAlmacen As System.Windows.Forms.BindingSource
    Friend WithEvents EstadoAlmacenDS1 As EnlaceDatos.EstadoAlmacenDS
    Friend WithEvents gvAlmacen As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStock As DevExpress.XtraGrid.Columns.GridColumn
End Class
