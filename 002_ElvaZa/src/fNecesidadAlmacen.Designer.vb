<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fNecesidadAlmacen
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fNecesidadAlmacen))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rgMostrarSoloNecesidad = New DevExpress.XtraEditors.RadioGroup()
        Me.dgNecesidad = New DevExpress.XtraGrid.GridControl()
        Me.bsNecesidad = New System.Windows.Forms.BindingSource(Me.components)
        Me.NecesidadArticulosDS1 = New EnlaceDatos.NecesidadArticulosDS()
        Me.gvNecesidad = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDArticulo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDFamilia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoFamilia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFamilia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProveedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnProveedor = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colProveedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComprado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempComprar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBoton = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnComprar = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.EstadoAlmacenDS1 = New EnlaceDatos.EstadoAlmacenDS()
        Me.PedidosDS1 = New EnlaceDatos.PedidosDS()
        Me.OrdenesCompraDS1 = New EnlaceDatos.OrdenesCompraDS()
        Me.bsEstadoAlmacen = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsVendido = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsComprado = New System.Windows.Forms.BindingSource(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tpStock = New DevExpress.XtraTab.XtraTabPage()
        Me.dgStock = New DevExpress.XtraGrid.GridControl()
        Me.gvStock = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUbicacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUbicacion2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUbicacion3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUbicacion4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaducidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStock1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlmacenID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tpComprado = New DevExpress.XtraTab.XtraTabPage()
        Me.dgComprado = New DevExpress.XtraGrid.GridControl()
        Me.gvComprado = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTempOrdenCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempNeto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaEntrega = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempCantidadServida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempProveedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tpVendido = New DevExpress.XtraTab.XtraTabPage()
        Me.dgVendido = New DevExpress.XtraGrid.GridControl()
        Me.gvVendido = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTempPedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecio1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempNeto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaEntrega1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempCantidadServida1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempValida1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempNombreComercial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlNavegacion = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton()
        Me.tsbCompraMultiple = New System.Windows.Forms.ToolStripButton()
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnCalcular = New DevExpress.XtraEditors.SimpleButton()
        Me.linkFamilia = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.btnBorrarFiltro = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFamilia = New DevExpress.XtraEditors.TextEdit()
        Me.dtFecha = New DevExpress.XtraEditors.DateEdit()
        Me.linkSubFamilia = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSubFamilia = New DevExpress.XtraEditors.TextEdit()
        Me.txtArticulo = New DevExpress.XtraEditors.TextEdit()
        Me.linkArticulo = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.rgMostrarSoloNecesidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgNecesidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsNecesidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NecesidadArticulosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvNecesidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnComprar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedidosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdenesCompraDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEstadoAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVendido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsComprado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tpStock.SuspendLayout()
        CType(Me.dgStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpComprado.SuspendLayout()
        CType(Me.dgComprado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvComprado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpVendido.SuspendLayout()
        CType(Me.dgVendido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvVendido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.linkFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkSubFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkArticulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rgMostrarSoloNecesidad)
        Me.GroupBox1.Controls.Add(Me.dgNecesidad)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 98)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 342)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mostrar"
        '
        'rgMostrarSoloNecesidad
        '
        Me.rgMostrarSoloNecesidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgMostrarSoloNecesidad.Location = New System.Drawing.Point(638, 19)
        Me.rgMostrarSoloNecesidad.Name = "rgMostrarSoloNecesidad"
        Me.rgMostrarSoloNecesidad.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgMostrarSoloNecesidad.Properties.Appearance.Options.UseBackColor = True
        Me.rgMostrarSoloNecesidad.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgMostrarSoloNecesidad.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Todo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Solo Necesidad")})
        Me.rgMostrarSoloNecesidad.Size = New System.Drawing.Size(200, 17)
        Me.rgMostrarSoloNecesidad.TabIndex = 1
        '
        'dgNecesidad
        '
        Me.dgNecesidad.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgNecesidad.DataSource = Me.bsNecesidad
        Me.dgNecesidad.Location = New System.Drawing.Point(6, 42)
        Me.dgNecesidad.MainView = Me.gvNecesidad
        Me.dgNecesidad.Name = "dgNecesidad"
        Me.dgNecesidad.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnComprar, Me.btnProveedor})
        Me.dgNecesidad.Size = New System.Drawing.Size(832, 294)
        Me.dgNecesidad.TabIndex = 0
        Me.dgNecesidad.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNecesidad})
        '
        'bsNecesidad
        '
        Me.bsNecesidad.DataMember = "NecesidadArticulos"
        Me.bsNecesidad.DataSource = Me.NecesidadArticulosDS1
        '
        'NecesidadArticulosDS1
        '
        Me.NecesidadArticulosDS1.DataSetName = "NecesidadArticulosDS"
        Me.NecesidadArticulosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvNecesidad
        '
        Me.gvNecesidad.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDArticulo, Me.colCodigo, Me.colDescripcion, Me.colIDSubFamilia, Me.colCodigoSubFamilia, Me.colIDFamilia, Me.colCodigoFamilia, Me.colFamilia, Me.colIDProveedor, Me.colProveedor, Me.colComprado, Me.colVendido, Me.colStock, Me.colTempBalance, Me.colTempComprar, Me.colBoton})
        Me.gvNecesidad.GridControl = Me.dgNecesidad
        Me.gvNecesidad.GroupCount = 2
        Me.gvNecesidad.Name = "gvNecesidad"
        Me.gvNecesidad.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvNecesidad.OptionsMenu.EnableColumnMenu = False
        Me.gvNecesidad.OptionsView.ShowGroupPanel = False
        Me.gvNecesidad.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colIDFamilia, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colIDSubFamilia, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colIDArticulo
        '
        Me.colIDArticulo.Caption = "IDArticulo"
        Me.colIDArticulo.FieldName = "IDArticulo"
        Me.colIDArticulo.Name = "colIDArticulo"
        Me.colIDArticulo.OptionsColumn.ReadOnly = True
        '
        'colCodigo
        '
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.AllowEdit = False
        Me.colCodigo.OptionsColumn.FixedWidth = True
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        Me.colCodigo.Width = 110
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripcion"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 174
        '
        'colIDSubFamilia
        '
        Me.colIDSubFamilia.Caption = "SubFamilia"
        Me.colIDSubFamilia.FieldName = "IDSubFamilia"
        Me.colIDSubFamilia.Name = "colIDSubFamilia"
        '
        'colCodigoSubFamilia
        '
        Me.colCodigoSubFamilia.Caption = "CodigoSubFamilia"
        Me.colCodigoSubFamilia.FieldName = "CodigoSubFamilia"
        Me.colCodigoSubFamilia.Name = "colCodigoSubFamilia"
        '
        'colIDFamilia
        '
        Me.colIDFamilia.Caption = "Familia"
        Me.colIDFamilia.FieldName = "IDFamilia"
        Me.colIDFamilia.Name = "colIDFamilia"
        '
        'colCodigoFamilia
        '
        Me.colCodigoFamilia.Caption = "CodigoFamilia"
        Me.colCodigoFamilia.FieldName = "CodigoFamilia"
        Me.colCodigoFamilia.Name = "colCodigoFamilia"
        '
        'colFamilia
        '
        Me.colFamilia.Caption = "Familia"
        Me.colFamilia.FieldName = "Familia"
        Me.colFamilia.Name = "colFamilia"
        '
        'colIDProveedor
        '
        Me.colIDProveedor.Caption = "Código"
        Me.colIDProveedor.ColumnEdit = Me.btnProveedor
        Me.colIDProveedor.FieldName = "IDProveedor"
        Me.colIDProveedor.Name = "colIDProveedor"
        Me.colIDProveedor.OptionsColumn.FixedWidth = True
        Me.colIDProveedor.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.colIDProveedor.Visible = True
        Me.colIDProveedor.VisibleIndex = 6
        '
        'btnProveedor
        '
        Me.btnProveedor.AutoHeight = False
        Me.btnProveedor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnProveedor.Name = "btnProveedor"
        '
        'colProveedor
        '
        Me.colProveedor.Caption = "Proveedor"
        Me.colProveedor.FieldName = "Proveedor"
        Me.colProveedor.Name = "colProveedor"
        Me.colProveedor.OptionsColumn.AllowEdit = False
        Me.colProveedor.Visible = True
        Me.colProveedor.VisibleIndex = 7
        Me.colProveedor.Width = 184
        '
        'colComprado
        '
        Me.colComprado.Caption = "Comprado"
        Me.colComprado.FieldName = "Comprado"
        Me.colComprado.Name = "colComprado"
        Me.colComprado.OptionsColumn.AllowEdit = False
        Me.colComprado.OptionsColumn.FixedWidth = True
        Me.colComprado.Visible = True
        Me.colComprado.VisibleIndex = 2
        Me.colComprado.Width = 70
        '
        'colVendido
        '
        Me.colVendido.Caption = "Vendido"
        Me.colVendido.FieldName = "Vendido"
        Me.colVendido.Name = "colVendido"
        Me.colVendido.OptionsColumn.AllowEdit = False
        Me.colVendido.OptionsColumn.FixedWidth = True
        Me.colVendido.Visible = True
        Me.colVendido.VisibleIndex = 3
        Me.colVendido.Width = 70
        '
        'colStock
        '
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "Stock"
        Me.colStock.Name = "colStock"
        Me.colStock.OptionsColumn.AllowEdit = False
        Me.colStock.OptionsColumn.FixedWidth = True
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 4
        Me.colStock.Width = 70
        '
        'colTempBalance
        '
        Me.colTempBalance.Caption = "Necesidad"
        Me.colTempBalance.FieldName = "TempBalance"
        Me.colTempBalance.Name = "colTempBalance"
        Me.colTempBalance.OptionsColumn.AllowEdit = False
        Me.colTempBalance.OptionsColumn.FixedWidth = True
        Me.colTempBalance.Visible = True
        Me.colTempBalance.VisibleIndex = 5
        Me.colTempBalance.Width = 70
        '
        'colTempComprar
        '
        Me.colTempComprar.Caption = "Comprar"
        Me.colTempComprar.FieldName = "TempComprar"
        Me.colTempComprar.Name = "colTempComprar"
        Me.colTempComprar.OptionsColumn.FixedWidth = True
        Me.colTempComprar.Visible = True
        Me.colTempComprar.VisibleIndex = 8
        Me.colTempComprar.Width = 70
        '
        'colBoton
        '
        Me.colBoton.Caption = " "
        Me.colBoton.ColumnEdit = Me.btnComprar
        Me.colBoton.Name = "colBoton"
        Me.colBoton.OptionsColumn.FixedWidth = True
        Me.colBoton.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.colBoton.Visible = True
        Me.colBoton.VisibleIndex = 9
        Me.colBoton.Width = 70
        '
        'btnComprar
        '
        Me.btnComprar.AutoHeight = False
        Me.btnComprar.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 58, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing)})
        Me.btnComprar.Name = "btnComprar"
        '
        'EstadoAlmacenDS1
        '
        Me.EstadoAlmacenDS1.CampoCabecera = ""
        Me.EstadoAlmacenDS1.DataSetName = "EstadoAlmacenDS"
        Me.EstadoAlmacenDS1.EntradaSalida = EnlaceDatos.EstadoAlmacenDS.TipoMovimiento.Indefinido
        Me.EstadoAlmacenDS1.IDAlmacen = 0
        Me.EstadoAlmacenDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PedidosDS1
        '
        Me.PedidosDS1.CampoCabecera = "Codigo"
        Me.PedidosDS1.ColumnaAgrupacion = ""
        Me.PedidosDS1.ColumnaDevolver = "IDPedido"
        Me.PedidosDS1.ColumnaOrdenacion = "FechaAlta"
        Me.PedidosDS1.ColumnasMantenimiento = CType(resources.GetObject("PedidosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.PedidosDS1.DataSetName = "PedidosDS"
        Me.PedidosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.PedidosDS1.TablaMantenimiento = Me.PedidosDS1.Pedidos
        Me.PedidosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'OrdenesCompraDS1
        '
        Me.OrdenesCompraDS1.CampoCabecera = "Codigo"
        Me.OrdenesCompraDS1.ColumnaAgrupacion = ""
        Me.OrdenesCompraDS1.ColumnaDevolver = "IDOrdenCompra"
        Me.OrdenesCompraDS1.ColumnaOrdenacion = "FechaAlta"
        Me.OrdenesCompraDS1.ColumnasMantenimiento = CType(resources.GetObject("OrdenesCompraDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.OrdenesCompraDS1.DataSetName = "OrdenesCompraDS"
        Me.OrdenesCompraDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.OrdenesCompraDS1.TablaMantenimiento = Me.OrdenesCompraDS1.Ordenes_Compra
        Me.OrdenesCompraDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'bsEstadoAlmacen
        '
        Me.bsEstadoAlmacen.DataMember = "Estado_Almacen"
        Me.bsEstadoAlmacen.DataSource = Me.EstadoAlmacenDS1
        '
        'bsVendido
        '
        Me.bsVendido.DataMember = "Pedidos_Lineas"
        Me.bsVendido.DataSource = Me.PedidosDS1
        '
        'bsComprado
        '
        Me.bsComprado.DataMember = "Ordenes_Compra_Lineas"
        Me.bsComprado.DataSource = Me.OrdenesCompraDS1
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 446)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tpStock
        Me.XtraTabControl1.Size = New System.Drawing.Size(844, 177)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpStock, Me.tpComprado, Me.tpVendido})
        '
        'tpStock
        '
        Me.tpStock.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpStock.Controls.Add(Me.dgStock)
        Me.tpStock.Name = "tpStock"
        Me.tpStock.Size = New System.Drawing.Size(835, 146)
        Me.tpStock.Text = "Stock"
        '
        'dgStock
        '
        Me.dgStock.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgStock.DataSource = Me.bsEstadoAlmacen
        Me.dgStock.Location = New System.Drawing.Point(3, 3)
        Me.dgStock.MainView = Me.gvStock
        Me.dgStock.Name = "dgStock"
        Me.dgStock.Size = New System.Drawing.Size(829, 142)
        Me.dgStock.TabIndex = 0
        Me.dgStock.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStock})
        '
        'gvStock
        '
        Me.gvStock.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUbicacion1, Me.colUbicacion2, Me.colUbicacion3, Me.colUbicacion4, Me.colLote, Me.colCaducidad, Me.colStock1, Me.colAlmacenID})
        Me.gvStock.GridControl = Me.dgStock
        Me.gvStock.GroupCount = 1
        Me.gvStock.Name = "gvStock"
        Me.gvStock.OptionsBehavior.Editable = False
        Me.gvStock.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvStock.OptionsMenu.EnableColumnMenu = False
        Me.gvStock.OptionsView.ShowGroupPanel = False
        Me.gvStock.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAlmacenID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colUbicacion1
        '
        Me.colUbicacion1.Caption = "Ubicación 1"
        Me.colUbicacion1.FieldName = "Ubicacion1"
        Me.colUbicacion1.Name = "colUbicacion1"
        Me.colUbicacion1.Visible = True
        Me.colUbicacion1.VisibleIndex = 0
        '
        'colUbicacion2
        '
        Me.colUbicacion2.Caption = "Ubicación 2"
        Me.colUbicacion2.FieldName = "Ubicacion2"
        Me.colUbicacion2.Name = "colUbicacion2"
        Me.colUbicacion2.Visible = True
        Me.colUbicacion2.VisibleIndex = 1
        '
        'colUbicacion3
        '
        Me.colUbicacion3.Caption = "Ubicación 3"
        Me.colUbicacion3.FieldName = "Ubicacion3"
        Me.colUbicacion3.Name = "colUbicacion3"
        Me.colUbicacion3.Visible = True
        Me.colUbicacion3.VisibleIndex = 2
        '
        'colUbicacion4
        '
        Me.colUbicacion4.Caption = "Ubicación 4"
        Me.colUbicacion4.FieldName = "Ubicacion4"
        Me.colUbicacion4.Name = "colUbicacion4"
        Me.colUbicacion4.Visible = True
        Me.colUbicacion4.VisibleIndex = 3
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
        'colStock1
        '
        Me.colStock1.Caption = "Stock"
        Me.colStock1.FieldName = "Stock"
        Me.colStock1.Name = "colStock1"
        Me.colStock1.Visible = True
        Me.colStock1.VisibleIndex = 6
        '
        'colAlmacenID
        '
        Me.colAlmacenID.Caption = "Almacen"
        Me.colAlmacenID.FieldName = "AlmacenID"
        Me.colAlmacenID.Name = "colAlmacenID"
        Me.colAlmacenID.Visible = True
        Me.colAlmacenID.VisibleIndex = 7
        '
        'tpComprado
        '
        Me.tpComprado.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpComprado.Controls.Add(Me.dgComprado)
        Me.tpComprado.Name = "tpComprado"
        Me.tpComprado.Size = New System.Drawing.Size(835, 146)
        Me.tpComprado.Text = "Comprado"
        '
        'dgComprado
        '
        Me.dgComprado.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgComprado.DataSource = Me.bsComprado
        Me.dgComprado.Location = New System.Drawing.Point(3, 3)
        Me.dgComprado.MainView = Me.gvComprado
        Me.dgComprado.Name = "dgComprado"
        Me.dgComprado.Size = New System.Drawing.Size(829, 127)
        Me.dgComprado.TabIndex = 1
        Me.dgComprado.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvComprado})
        '
        'gvComprado
        '
        Me.gvComprado.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempOrdenCompra, Me.colCantidad, Me.colPrecio, Me.colDto, Me.colTempNeto, Me.colFechaEntrega, Me.colTempCantidadServida, Me.colTempProveedor})
        Me.gvComprado.GridControl = Me.dgComprado
        Me.gvComprado.Name = "gvComprado"
        Me.gvComprado.OptionsBehavior.Editable = False
        Me.gvComprado.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvComprado.OptionsMenu.EnableColumnMenu = False
        Me.gvComprado.OptionsView.ShowGroupPanel = False
        '
        'colTempOrdenCompra
        '
        Me.colTempOrdenCompra.Caption = "Nº OC"
        Me.colTempOrdenCompra.FieldName = "TempOrdenCompra"
        Me.colTempOrdenCompra.Name = "colTempOrdenCompra"
        Me.colTempOrdenCompra.OptionsColumn.FixedWidth = True
        Me.colTempOrdenCompra.Visible = True
        Me.colTempOrdenCompra.VisibleIndex = 0
        Me.colTempOrdenCompra.Width = 85
        '
        'colCantidad
        '
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.OptionsColumn.FixedWidth = True
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        Me.colCantidad.Width = 85
        '
        'colPrecio
        '
        Me.colPrecio.Caption = "Precio"
        Me.colPrecio.FieldName = "Precio"
        Me.colPrecio.Name = "colPrecio"
        Me.colPrecio.OptionsColumn.FixedWidth = True
        Me.colPrecio.Visible = True
        Me.colPrecio.VisibleIndex = 3
        Me.colPrecio.Width = 85
        '
        'colDto
        '
        Me.colDto.Caption = "Dto"
        Me.colDto.FieldName = "Dto"
        Me.colDto.Name = "colDto"
        Me.colDto.OptionsColumn.FixedWidth = True
        Me.colDto.Visible = True
        Me.colDto.VisibleIndex = 4
        Me.colDto.Width = 85
        '
        'colTempNeto
        '
        Me.colTempNeto.Caption = "Neto"
        Me.colTempNeto.FieldName = "TempNeto"
        Me.colTempNeto.Name = "colTempNeto"
        Me.colTempNeto.OptionsColumn.FixedWidth = True
        Me.colTempNeto.Visible = True
        Me.colTempNeto.VisibleIndex = 5
        Me.colTempNeto.Width = 85
        '
        'colFechaEntrega
        '
        Me.colFechaEntrega.Caption = "Entrega"
        Me.colFechaEntrega.FieldName = "FechaEntrega"
        Me.colFechaEntrega.Name = "colFechaEntrega"
        Me.colFechaEntrega.OptionsColumn.FixedWidth = True
        Me.colFechaEntrega.Visible = True
        Me.colFechaEntrega.VisibleIndex = 6
        Me.colFechaEntrega.Width = 85
        '
        'colTempCantidadServida
        '
        Me.colTempCantidadServida.Caption = "Servido"
        Me.colTempCantidadServida.FieldName = "TempCantidadServida"
        Me.colTempCantidadServida.Name = "colTempCantidadServida"
        Me.colTempCantidadServida.OptionsColumn.FixedWidth = True
        Me.colTempCantidadServida.Visible = True
        Me.colTempCantidadServida.VisibleIndex = 7
        Me.colTempCantidadServida.Width = 85
        '
        'colTempProveedor
        '
        Me.colTempProveedor.Caption = "Proveedor"
        Me.colTempProveedor.FieldName = "TempProveedor"
        Me.colTempProveedor.Name = "colTempProveedor"
        Me.colTempProveedor.Visible = True
        Me.colTempProveedor.VisibleIndex = 1
        Me.colTempProveedor.Width = 365
        '
        'tpVendido
        '
        Me.tpVendido.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpVendido.Controls.Add(Me.dgVendido)
        Me.tpVendido.Name = "tpVendido"
        Me.tpVendido.Size = New System.Drawing.Size(835, 146)
        Me.tpVendido.Text = "Vendido"
        '
        'dgVendido
        '
        Me.dgVendido.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgVendido.DataSource = Me.bsVendido
        Me.dgVendido.Location = New System.Drawing.Point(3, 3)
        Me.dgVendido.MainView = Me.gvVendido
        Me.dgVendido.Name = "dgVendido"
        Me.dgVendido.Size = New System.Drawing.Size(829, 127)
        Me.dgVendido.TabIndex = 1
        Me.dgVendido.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvVendido})
        '
        'gvVendido
        '
        Me.gvVendido.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempPedido, Me.colCantidad1, Me.colPrecio1, Me.colDto1, Me.colTempNeto1, Me.colFechaEntrega1, Me.colTempCantidadServida1, Me.colTempValida1, Me.colTempNombreComercial})
        Me.gvVendido.GridControl = Me.dgVendido
        Me.gvVendido.Name = "gvVendido"
        Me.gvVendido.OptionsBehavior.Editable = False
        Me.gvVendido.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvVendido.OptionsMenu.EnableColumnMenu = False
        Me.gvVendido.OptionsView.ShowGroupPanel = False
        '
        'colTempPedido
        '
        Me.colTempPedido.Caption = "Nº Pedido"
        Me.colTempPedido.FieldName = "TempPedido"
        Me.colTempPedido.Name = "colTempPedido"
        Me.colTempPedido.OptionsColumn.FixedWidth = True
        Me.colTempPedido.Visible = True
        Me.colTempPedido.VisibleIndex = 0
        Me.colTempPedido.Width = 85
        '
        'colCantidad1
        '
        Me.colCantidad1.Caption = "Cantidad"
        Me.colCantidad1.FieldName = "Cantidad"
        Me.colCantidad1.Name = "colCantidad1"
        Me.colCantidad1.OptionsColumn.FixedWidth = True
        Me.colCantidad1.Visible = True
        Me.colCantidad1.VisibleIndex = 2
        Me.colCantidad1.Width = 85
        '
        'colPrecio1
        '
        Me.colPrecio1.Caption = "Precio"
        Me.colPrecio1.FieldName = "Precio"
        Me.colPrecio1.Name = "colPrecio1"
        Me.colPrecio1.OptionsColumn.FixedWidth = True
        Me.colPrecio1.Visible = True
        Me.colPrecio1.VisibleIndex = 3
        Me.colPrecio1.Width = 85
        '
        'colDto1
        '
        Me.colDto1.Caption = "Dto"
        Me.colDto1.FieldName = "Dto"
        Me.colDto1.Name = "colDto1"
        Me.colDto1.OptionsColumn.FixedWidth = True
        Me.colDto1.Visible = True
        Me.colDto1.VisibleIndex = 4
        Me.colDto1.Width = 85
        '
        'colTempNeto1
        '
        Me.colTempNeto1.Caption = "Neto"
        Me.colTempNeto1.FieldName = "TempNeto"
        Me.colTempNeto1.Name = "colTempNeto1"
        Me.colTempNeto1.OptionsColumn.FixedWidth = True
        Me.colTempNeto1.Visible = True
        Me.colTempNeto1.VisibleIndex = 5
        Me.colTempNeto1.Width = 85
        '
        'colFechaEntrega1
        '
        Me.colFechaEntrega1.Caption = "Entrega"
        Me.colFechaEntrega1.FieldName = "FechaEntrega"
        Me.colFechaEntrega1.Name = "colFechaEntrega1"
        Me.colFechaEntrega1.OptionsColumn.FixedWidth = True
        Me.colFechaEntrega1.Visible = True
        Me.colFechaEntrega1.VisibleIndex = 6
        Me.colFechaEntrega1.Width = 85
        '
        'colTempCantidadServida1
        '
        Me.colTempCantidadServida1.Caption = "Servido"
        Me.colTempCantidadServida1.FieldName = "TempCantidadServida"
        Me.colTempCantidadServida1.Name = "colTempCantidadServida1"
        Me.colTempCantidadServida1.OptionsColumn.FixedWidth = True
        Me.colTempCantidadServida1.Visible = True
        Me.colTempCantidadServida1.VisibleIndex = 7
        Me.colTempCantidadServida1.Width = 85
        '
        'colTempValida1
        '
        Me.colTempValida1.Caption = "TempValida"
        Me.colTempValida1.FieldName = "TempValida"
        Me.colTempValida1.Name = "colTempValida1"
        Me.colTempValida1.OptionsColumn.FixedWidth = True
        Me.colTempValida1.Width = 85
        '
        'colTempNombreComercial
        '
        Me.colTempNombreComercial.Caption = "Cliente"
        Me.colTempNombreComercial.FieldName = "TempNombreComercial"
        Me.colTempNombreComercial.Name = "colTempNombreComercial"
        Me.colTempNombreComercial.Visible = True
        Me.colTempNombreComercial.VisibleIndex = 1
        Me.colTempNombreComercial.Width = 365
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 46
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbCompraMultiple, Me.lblNumTotal})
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
        'tsbCompraMultiple
        '
        Me.tsbCompraMultiple.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCompraMultiple.Image = My.Resources.Resources.imgCompraMulti
        Me.tsbCompraMultiple.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCompraMultiple.Name = "tsbCompraMultiple"
        Me.tsbCompraMultiple.Size = New System.Drawing.Size(103, 22)
        Me.tsbCompraMultiple.Text = "Compra Múltiple"
        '
        'lblNumTotal
        '
        Me.lblNumTotal.Name = "lblNumTotal"
        Me.lblNumTotal.Size = New System.Drawing.Size(0, 22)
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 80)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filtrado de Datos"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 13)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(832, 63)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.btnCalcular)
        Me.Panel1.Controls.Add(Me.linkFamilia)
        Me.Panel1.Controls.Add(Me.btnBorrarFiltro)
        Me.Panel1.Controls.Add(Me.txtFamilia)
        Me.Panel1.Controls.Add(Me.dtFecha)
        Me.Panel1.Controls.Add(Me.linkSubFamilia)
        Me.Panel1.Controls.Add(Me.LabelControl5)
        Me.Panel1.Controls.Add(Me.txtSubFamilia)
        Me.Panel1.Controls.Add(Me.txtArticulo)
        Me.Panel1.Controls.Add(Me.linkArticulo)
        Me.Panel1.Location = New System.Drawing.Point(53, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(725, 55)
        Me.Panel1.TabIndex = 26
        '
        'btnCalcular
        '
        Me.btnCalcular.Location = New System.Drawing.Point(644, 30)
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.Size = New System.Drawing.Size(75, 23)
        Me.btnCalcular.TabIndex = 5
        Me.btnCalcular.Text = "Calcular"
        '
        'linkFamilia
        '
        Me.linkFamilia.EditValue = "Familia"
        Me.linkFamilia.Location = New System.Drawing.Point(4, 6)
        Me.linkFamilia.Name = "linkFamilia"
        Me.linkFamilia.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFamilia.Properties.Appearance.Options.UseBackColor = True
        Me.linkFamilia.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFamilia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkFamilia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFamilia.Size = New System.Drawing.Size(58, 18)
        Me.linkFamilia.TabIndex = 7
        '
        'btnBorrarFiltro
        '
        Me.btnBorrarFiltro.Location = New System.Drawing.Point(644, 2)
        Me.btnBorrarFiltro.Name = "btnBorrarFiltro"
        Me.btnBorrarFiltro.Size = New System.Drawing.Size(75, 23)
        Me.btnBorrarFiltro.TabIndex = 4
        Me.btnBorrarFiltro.Text = "Borrar Filtro"
        '
        'txtFamilia
        '
        Me.txtFamilia.EditValue = ""
        Me.txtFamilia.Enabled = False
        Me.txtFamilia.Location = New System.Drawing.Point(68, 5)
        Me.txtFamilia.Name = "txtFamilia"
        Me.txtFamilia.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFamilia.Size = New System.Drawing.Size(224, 20)
        Me.txtFamilia.TabIndex = 0
        '
        'dtFecha
        '
        Me.dtFecha.EditValue = Nothing
        Me.dtFecha.Location = New System.Drawing.Point(365, 5)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFecha.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFecha.Size = New System.Drawing.Size(107, 20)
        Me.dtFecha.TabIndex = 3
        '
        'linkSubFamilia
        '
        Me.linkSubFamilia.EditValue = "Subfamilia"
        Me.linkSubFamilia.Location = New System.Drawing.Point(4, 32)
        Me.linkSubFamilia.Name = "linkSubFamilia"
        Me.linkSubFamilia.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkSubFamilia.Properties.Appearance.Options.UseBackColor = True
        Me.linkSubFamilia.Properties.Appearance.Options.UseTextOptions = True
        Me.linkSubFamilia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkSubFamilia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkSubFamilia.Size = New System.Drawing.Size(58, 18)
        Me.linkSubFamilia.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(305, 8)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "A Fecha de"
        '
        'txtSubFamilia
        '
        Me.txtSubFamilia.EditValue = ""
        Me.txtSubFamilia.Enabled = False
        Me.txtSubFamilia.Location = New System.Drawing.Point(68, 31)
        Me.txtSubFamilia.Name = "txtSubFamilia"
        Me.txtSubFamilia.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSubFamilia.Size = New System.Drawing.Size(224, 20)
        Me.txtSubFamilia.TabIndex = 1
        '
        'txtArticulo
        '
        Me.txtArticulo.EditValue = ""
        Me.txtArticulo.Enabled = False
        Me.txtArticulo.Location = New System.Drawing.Point(365, 31)
        Me.txtArticulo.Name = "txtArticulo"
        Me.txtArticulo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtArticulo.Size = New System.Drawing.Size(273, 20)
        Me.txtArticulo.TabIndex = 2
        '
        'linkArticulo
        '
        Me.linkArticulo.EditValue = "Artículo"
        Me.linkArticulo.Location = New System.Drawing.Point(301, 32)
        Me.linkArticulo.Name = "linkArticulo"
        Me.linkArticulo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkArticulo.Properties.Appearance.Options.UseBackColor = True
        Me.linkArticulo.Properties.Appearance.Options.UseTextOptions = True
        Me.linkArticulo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkArticulo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkArticulo.Size = New System.Drawing.Size(58, 18)
        Me.linkArticulo.TabIndex = 11
        '
        'fNecesidadAlmacen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fNecesidadAlmacen"
        Me.Text = "fNecesidadAlmacen"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.rgMostrarSoloNecesidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgNecesidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsNecesidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NecesidadArticulosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvNecesidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnComprar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedidosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdenesCompraDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEstadoAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVendido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsComprado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tpStock.ResumeLayout(False)
        CType(Me.dgStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpComprado.ResumeLayout(False)
        CType(Me.dgComprado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvComprado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpVendido.ResumeLayout(False)
        CType(Me.dgVendido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvVendido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.linkFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkSubFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkArticulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NecesidadArticulosDS1 As EnlaceDatos.NecesidadArticulosDS
    Friend WithEvents bsNecesidad As System.Windows.Forms.BindingSource
    Friend WithEvents EstadoAlmacenDS1 As EnlaceDatos.EstadoAlmacenDS
    Friend WithEvents PedidosDS1 As EnlaceDatos.PedidosDS
    Friend WithEvents OrdenesCompraDS1 As EnlaceDatos.OrdenesCompraDS
    Friend WithEvents bsEstadoAlmacen As System.Windows.Forms.BindingSource
    Friend WithEvents bsVendido As System.Windows.Forms.BindingSource
    Friend WithEvents bsComprado As System.Windows.Forms.BindingSource
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpStock As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpComprado As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCompraMultiple As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tpVendido As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dgNecesidad As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvNecesidad As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSubFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoSubFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProveedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProveedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgStock As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStock As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgComprado As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvComprado As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgVendido As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvVendido As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colStock1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaEntrega As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCantidadServida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempOrdenCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecio1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaEntrega1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCantidadServida1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNeto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempValida1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempPedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempProveedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNombreComercial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSubFamilia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkSubFamilia As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtFamilia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkFamilia As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtArticulo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkArticulo As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents rgMostrarSoloNecesidad As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents dtFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCalcular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBorrarFiltro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colTempBalance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempComprar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBoton As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnComprar As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents btnProveedor As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents colAlmacenID As DevExpress.XtraGrid.Columns.GridColumn
End Class
