<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fInfoArticuloTPV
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
        Me.components = New System.ComponentModel.Container
        Me.txtTempFamilia = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtTempSubFamilia = New DevExpress.XtraEditors.TextEdit
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtStock = New DevExpress.XtraEditors.TextEdit
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.txtIVA = New DevExpress.XtraEditors.TextEdit
        Me.gbPrecios = New System.Windows.Forms.GroupBox
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtDtoCompra = New DevExpress.XtraEditors.TextEdit
        Me.txtRentabilidad = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.txtPrecioCompra = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.txtPrecioVenta = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.txtDtoVenta = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.dgAlmacen = New DevExpress.XtraGrid.GridControl
        Me.gvAlmacen = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCodigoArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempDescripcionArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtcolUbicacion1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colUbicacion2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtcolUbicacion2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colUbicacion3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtcolUbicacion3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colUbicacion4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtcolUbicacion4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colLote = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCaducidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempEliminada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.EstadoAlmacenDS1 = New EnlaceDatos.EstadoAlmacenDS
        Me.bsEstadoAlmacen = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.txtTempFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempSubFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIVA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPrecios.SuspendLayout()
        CType(Me.txtDtoCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRentabilidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecioCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecioVenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDtoVenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolUbicacion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolUbicacion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolUbicacion3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolUbicacion4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEstadoAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTempFamilia
        '
        Me.txtTempFamilia.Location = New System.Drawing.Point(77, 37)
        Me.txtTempFamilia.Name = "txtTempFamilia"
        Me.txtTempFamilia.Properties.ReadOnly = True
        Me.txtTempFamilia.Size = New System.Drawing.Size(238, 20)
        Me.txtTempFamilia.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(39, 40)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl4.TabIndex = 20
        Me.LabelControl4.Text = "Familia"
        '
        'txtTempSubFamilia
        '
        Me.txtTempSubFamilia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTempSubFamilia.Location = New System.Drawing.Point(381, 37)
        Me.txtTempSubFamilia.Name = "txtTempSubFamilia"
        Me.txtTempSubFamilia.Properties.ReadOnly = True
        Me.txtTempSubFamilia.Size = New System.Drawing.Size(199, 20)
        Me.txtTempSubFamilia.TabIndex = 3
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripcion.Location = New System.Drawing.Point(243, 10)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.ReadOnly = True
        Me.txtDescripcion.Size = New System.Drawing.Size(337, 20)
        Me.txtDescripcion.TabIndex = 1
        Me.txtDescripcion.Tag = ""
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New System.Drawing.Point(77, 11)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Properties.ReadOnly = True
        Me.txtCodigo.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.Tag = ""
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(183, 14)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "Descripción"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(20, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl1.TabIndex = 21
        Me.LabelControl1.Text = "Nº Artículo"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(325, 40)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl3.TabIndex = 22
        Me.LabelControl3.Text = "SubFamilia"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(54, 66)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl6.TabIndex = 26
        Me.LabelControl6.Text = "IVA"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(208, 66)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl5.TabIndex = 29
        Me.LabelControl5.Text = "Stock"
        '
        'txtStock
        '
        Me.txtStock.Location = New System.Drawing.Point(240, 63)
        Me.txtStock.Name = "txtStock"
        Me.txtStock.Properties.ReadOnly = True
        Me.txtStock.Size = New System.Drawing.Size(75, 20)
        Me.txtStock.TabIndex = 5
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.Location = New System.Drawing.Point(20, 190)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Properties.ReadOnly = True
        Me.txtObservaciones.Size = New System.Drawing.Size(560, 65)
        Me.txtObservaciones.TabIndex = 6
        Me.txtObservaciones.Tag = ""
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(20, 171)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl7.TabIndex = 31
        Me.LabelControl7.Text = "Observaciones"
        '
        'txtIVA
        '
        Me.txtIVA.Location = New System.Drawing.Point(77, 63)
        Me.txtIVA.Name = "txtIVA"
        Me.txtIVA.Properties.ReadOnly = True
        Me.txtIVA.Size = New System.Drawing.Size(100, 20)
        Me.txtIVA.TabIndex = 4
        '
        'gbPrecios
        '
        Me.gbPrecios.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.gbPrecios.Controls.Add(Me.LabelControl12)
        Me.gbPrecios.Controls.Add(Me.txtDtoCompra)
        Me.gbPrecios.Controls.Add(Me.txtRentabilidad)
        Me.gbPrecios.Controls.Add(Me.LabelControl11)
        Me.gbPrecios.Controls.Add(Me.txtPrecioCompra)
        Me.gbPrecios.Controls.Add(Me.LabelControl10)
        Me.gbPrecios.Controls.Add(Me.txtPrecioVenta)
        Me.gbPrecios.Controls.Add(Me.LabelControl8)
        Me.gbPrecios.Controls.Add(Me.txtDtoVenta)
        Me.gbPrecios.Controls.Add(Me.LabelControl9)
        Me.gbPrecios.Location = New System.Drawing.Point(65, 89)
        Me.gbPrecios.Name = "gbPrecios"
        Me.gbPrecios.Size = New System.Drawing.Size(463, 76)
        Me.gbPrecios.TabIndex = 32
        Me.gbPrecios.TabStop = False
        Me.gbPrecios.Text = "GroupBox1"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(169, 49)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl12.TabIndex = 39
        Me.LabelControl12.Text = "Dto."
        '
        'txtDtoCompra
        '
        Me.txtDtoCompra.Location = New System.Drawing.Point(196, 46)
        Me.txtDtoCompra.Name = "txtDtoCompra"
        Me.txtDtoCompra.Properties.ReadOnly = True
        Me.txtDtoCompra.Size = New System.Drawing.Size(54, 20)
        Me.txtDtoCompra.TabIndex = 38
        '
        'txtRentabilidad
        '
        Me.txtRentabilidad.Location = New System.Drawing.Point(350, 28)
        Me.txtRentabilidad.Name = "txtRentabilidad"
        Me.txtRentabilidad.Properties.ReadOnly = True
        Me.txtRentabilidad.Size = New System.Drawing.Size(100, 20)
        Me.txtRentabilidad.TabIndex = 36
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(285, 31)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl11.TabIndex = 37
        Me.LabelControl11.Text = "Rentabilidad"
        '
        'txtPrecioCompra
        '
        Me.txtPrecioCompra.Location = New System.Drawing.Point(65, 46)
        Me.txtPrecioCompra.Name = "txtPrecioCompra"
        Me.txtPrecioCompra.Properties.ReadOnly = True
        Me.txtPrecioCompra.Size = New System.Drawing.Size(78, 20)
        Me.txtPrecioCompra.TabIndex = 34
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(22, 49)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl10.TabIndex = 35
        Me.LabelControl10.Text = "Compra"
        '
        'txtPrecioVenta
        '
        Me.txtPrecioVenta.Location = New System.Drawing.Point(65, 20)
        Me.txtPrecioVenta.Name = "txtPrecioVenta"
        Me.txtPrecioVenta.Properties.ReadOnly = True
        Me.txtPrecioVenta.Size = New System.Drawing.Size(78, 20)
        Me.txtPrecioVenta.TabIndex = 30
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(169, 23)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl8.TabIndex = 33
        Me.LabelControl8.Text = "Dto."
        '
        'txtDtoVenta
        '
        Me.txtDtoVenta.Location = New System.Drawing.Point(196, 20)
        Me.txtDtoVenta.Name = "txtDtoVenta"
        Me.txtDtoVenta.Properties.ReadOnly = True
        Me.txtDtoVenta.Size = New System.Drawing.Size(54, 20)
        Me.txtDtoVenta.TabIndex = 31
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(31, 23)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl9.TabIndex = 32
        Me.LabelControl9.Text = "Venta"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(20, 261)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl13.TabIndex = 34
        Me.LabelControl13.Text = "Existencias"
        '
        'dgAlmacen
        '
        Me.dgAlmacen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgAlmacen.DataSource = Me.bsEstadoAlmacen
        '
        'dgAlmacen.EmbeddedNavigator
        '
        Me.dgAlmacen.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgAlmacen.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgAlmacen.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgAlmacen.Location = New System.Drawing.Point(20, 280)
        Me.dgAlmacen.MainView = Me.gvAlmacen
        Me.dgAlmacen.Name = "dgAlmacen"
        Me.dgAlmacen.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtcolUbicacion1, Me.txtcolUbicacion2, Me.txtcolUbicacion3, Me.txtcolUbicacion4})
        Me.dgAlmacen.Size = New System.Drawing.Size(560, 111)
        Me.dgAlmacen.TabIndex = 35
        Me.dgAlmacen.Tag = "EntradaDatos"
        Me.dgAlmacen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlmacen})
        '
        'gvAlmacen
        '
        Me.gvAlmacen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colArticuloID, Me.colTempCodigoArticulo, Me.colTempDescripcionArticulo, Me.colUbicacion1, Me.colUbicacion2, Me.colUbicacion3, Me.colUbicacion4, Me.colLote, Me.colCaducidad, Me.colStock, Me.colTempSubFamiliaID, Me.colTempEliminada})
        Me.gvAlmacen.CustomizationFormBounds = New System.Drawing.Rectangle(668, 510, 208, 191)
        Me.gvAlmacen.GridControl = Me.dgAlmacen
        Me.gvAlmacen.GroupPanelText = "Arrastre una Cabecera de Columna para Agrupar por esa Columna"
        Me.gvAlmacen.Name = "gvAlmacen"
        Me.gvAlmacen.OptionsBehavior.Editable = False
        Me.gvAlmacen.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvAlmacen.OptionsMenu.EnableColumnMenu = False
        Me.gvAlmacen.OptionsView.ShowGroupPanel = False
        '
        'colArticuloID
        '
        Me.colArticuloID.Caption = "Articulo"
        Me.colArticuloID.FieldName = "ArticuloID"
        Me.colArticuloID.Name = "colArticuloID"
        Me.colArticuloID.OptionsColumn.AllowMove = False
        Me.colArticuloID.OptionsColumn.ReadOnly = True
        '
        'colTempCodigoArticulo
        '
        Me.colTempCodigoArticulo.Caption = "Artículo"
        Me.colTempCodigoArticulo.FieldName = "TempCodigo"
        Me.colTempCodigoArticulo.Name = "colTempCodigoArticulo"
        Me.colTempCodigoArticulo.OptionsColumn.ReadOnly = True
        '
        'colTempDescripcionArticulo
        '
        Me.colTempDescripcionArticulo.Caption = "Descripción"
        Me.colTempDescripcionArticulo.FieldName = "TempDescipcion"
        Me.colTempDescripcionArticulo.Name = "colTempDescripcionArticulo"
        Me.colTempDescripcionArticulo.OptionsColumn.ReadOnly = True
        '
        'colUbicacion1
        '
        Me.colUbicacion1.Caption = "Ubicacion1"
        Me.colUbicacion1.ColumnEdit = Me.txtcolUbicacion1
        Me.colUbicacion1.FieldName = "Ubicacion1"
        Me.colUbicacion1.Name = "colUbicacion1"
        Me.colUbicacion1.Visible = True
        Me.colUbicacion1.VisibleIndex = 0
        Me.colUbicacion1.Width = 77
        '
        'txtcolUbicacion1
        '
        Me.txtcolUbicacion1.AutoHeight = False
        Me.txtcolUbicacion1.Name = "txtcolUbicacion1"
        '
        'colUbicacion2
        '
        Me.colUbicacion2.Caption = "Ubicacion2"
        Me.colUbicacion2.ColumnEdit = Me.txtcolUbicacion2
        Me.colUbicacion2.FieldName = "Ubicacion2"
        Me.colUbicacion2.Name = "colUbicacion2"
        Me.colUbicacion2.Visible = True
        Me.colUbicacion2.VisibleIndex = 1
        '
        'txtcolUbicacion2
        '
        Me.txtcolUbicacion2.AutoHeight = False
        Me.txtcolUbicacion2.Name = "txtcolUbicacion2"
        '
        'colUbicacion3
        '
        Me.colUbicacion3.Caption = "Ubicacion3"
        Me.colUbicacion3.ColumnEdit = Me.txtcolUbicacion3
        Me.colUbicacion3.FieldName = "Ubicacion3"
        Me.colUbicacion3.Name = "colUbicacion3"
        Me.colUbicacion3.Visible = True
        Me.colUbicacion3.VisibleIndex = 2
        '
        'txtcolUbicacion3
        '
        Me.txtcolUbicacion3.AutoHeight = False
        Me.txtcolUbicacion3.Name = "txtcolUbicacion3"
        '
        'colUbicacion4
        '
        Me.colUbicacion4.Caption = "Ubicacion4"
        Me.colUbicacion4.ColumnEdit = Me.txtcolUbicacion4
        Me.colUbicacion4.FieldName = "Ubicacion4"
        Me.colUbicacion4.Name = "colUbicacion4"
        Me.colUbicacion4.Visible = True
        Me.colUbicacion4.VisibleIndex = 3
        '
        'txtcolUbicacion4
        '
        Me.txtcolUbicacion4.AutoHeight = False
        Me.txtcolUbicacion4.Name = "txtcolUbicacion4"
        '
        'colLote
        '
        Me.colLote.Caption = "Lote"
        Me.colLote.FieldName = "Lote"
        Me.colLote.Name = "colLote"
        Me.colLote.Visible = True
        Me.colLote.VisibleIndex = 4
        '
        'colCaducidad
        '
        Me.colCaducidad.Caption = "Caducidad"
        Me.colCaducidad.FieldName = "Caducidad"
        Me.colCaducidad.Name = "colCaducidad"
        Me.colCaducidad.Visible = True
        Me.colCaducidad.VisibleIndex = 5
        '
        'colStock
        '
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "Stock"
        Me.colStock.Name = "colStock"
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 6
        Me.colStock.Width = 77
        '
        'colTempSubFamiliaID
        '
        Me.colTempSubFamiliaID.Caption = "TempSubFamiliaID"
        Me.colTempSubFamiliaID.FieldName = "TempSubFamiliaID"
        Me.colTempSubFamiliaID.Name = "colTempSubFamiliaID"
        Me.colTempSubFamiliaID.OptionsColumn.ReadOnly = True
        '
        'colTempEliminada
        '
        Me.colTempEliminada.Caption = "TempEliminada"
        Me.colTempEliminada.FieldName = "TempEliminada"
        Me.colTempEliminada.Name = "colTempEliminada"
        '
        'EstadoAlmacenDS1
        '
        Me.EstadoAlmacenDS1.CampoCabecera = ""
        Me.EstadoAlmacenDS1.DataSetName = "EstadoAlmacenDS"
        Me.EstadoAlmacenDS1.EntradaSalida = EnlaceDatos.EstadoAlmacenDS.TipoMovimiento.Indefinido
        Me.EstadoAlmacenDS1.IDAlmacen = CType(0, Long)
        Me.EstadoAlmacenDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsEstadoAlmacen
        '
        Me.bsEstadoAlmacen.AllowNew = False
        Me.bsEstadoAlmacen.DataMember = "Estado_Almacen"
        Me.bsEstadoAlmacen.DataSource = Me.EstadoAlmacenDS1
        '
        'fInfoArticuloTPV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 403)
        Me.Controls.Add(Me.dgAlmacen)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.gbPrecios)
        Me.Controls.Add(Me.txtIVA)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtStock)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtTempFamilia)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtTempSubFamilia)
        Me.Controls.Add(Me.txtDescripcion)
        Me.Controls.Add(Me.txtCodigo)
        Me.Controls.Add(Me.LabelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fInfoArticuloTPV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info. Artículo"
        CType(Me.txtTempFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempSubFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIVA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPrecios.ResumeLayout(False)
        Me.gbPrecios.PerformLayout()
        CType(Me.txtDtoCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRentabilidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecioCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecioVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDtoVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolUbicacion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolUbicacion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolUbicacion3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolUbicacion4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEstadoAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTempFamilia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTempSubFamilia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStock As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObservaciones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIVA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gbPrecios As System.Windows.Forms.GroupBox
    Friend WithEvents txtPrecioCompra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecioVenta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDtoVenta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRentabilidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDtoCompra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dgAlmacen As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAlmacen As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigoArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempDescripcionArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtcolUbicacion1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colUbicacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtcolUbicacion2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colUbicacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtcolUbicacion3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colUbicacion4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtcolUbicacion4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempSubFamiliaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempEliminada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EstadoAlmacenDS1 As EnlaceDatos.EstadoAlmacenDS
    Friend WithEvents bsEstadoAlmacen As System.Windows.Forms.BindingSource
End Class
